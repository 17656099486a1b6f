''' <summary>The rules and error paths that the jobs rest on.</summary>
Public Class RuleTests
    ''' <summary>
    ''' This returns the trimmed payout texts in PayOut1 to PayOut12 order, so a whole table can be
    ''' compared at once.
    ''' </summary>
    Private Shared Function PayoutTable(card As Form1) As String()
        Return {card.PayOut1, card.PayOut2, card.PayOut3, card.PayOut4, card.PayOut5, card.PayOut6,
                card.PayOut7, card.PayOut8, card.PayOut9, card.PayOut10, card.PayOut11, card.PayOut12}.Select(Function(p) p.Text.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub PayoutLinesOfElevenAndTenValuesFollowTheJokerRule()
        Using card = JobTests.Registered()
            ' With the joker active, eleven values fill PayOut1 to PayOut10, PayOut11 shows N/A
            ' and the last value, 1, goes to PayOut12.
            ChatRoom.Host("Dealer: Joker Card is Active", "Dealer: Payouts:800:400:200:90:40:20:12:8:4:2:1", JobTests.First)
            card.Button_StartSpin.PerformClick()
            Assert.Equal({"800", "400", "200", "90", "40", "20", "12", "8", "4", "2", "N/A", "1"}, PayoutTable(card))
            ' With no joker in the pack, PayOut1 shows N/A and the eleven values shift to PayOut2
            ' through PayOut12. Each group of lines ends with a fresh First line for StartSpin.
            ChatRoom.Host("Dealer: No Joker in pack", "Dealer: Payouts:800:400:200:90:40:20:12:8:4:2:1", JobTests.First)
            card.Button_StartSpin.PerformClick()
            Assert.Equal({"N/A", "800", "400", "200", "90", "40", "20", "12", "8", "4", "2", "1"}, PayoutTable(card))
            ' Ten values leave both PayOut1 and PayOut11 as N/A: 700 to 3 fill PayOut2 to
            ' PayOut10, and 1 goes to PayOut12.
            ChatRoom.Host("Dealer: Payouts:700:300:150:60:30:16:9:6:3:1", JobTests.First)
            card.Button_StartSpin.PerformClick()
            Assert.Equal({"N/A", "700", "300", "150", "60", "30", "16", "9", "6", "3", "N/A", "1"}, PayoutTable(card))
        End Using
    End Sub

    <Fact>
    Public Sub RegisterReportsEachError()
        ' A missing transcript file means the chat client is not running, and Register reports
        ' this.
        Using card = ChatRoom.Open(Nothing)
            Assert.Equal({"VZones is not running"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_Register.PerformClick()))
        End Using
        ' A transcript without a dealer line reports that no host was found, and Register stays
        ' visible.
        Using card = ChatRoom.Open("Carol: hi all" & vbCrLf)
            Assert.Equal({"Error No Host Found"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_Register.PerformClick()))
            Assert.True(card.Button_Register.Visible)
        End Using
        ' A line with no speaker prefix gives the timeout message instead of the no-host message,
        ' and Register stays enabled.
        Using card = ChatRoom.Open("hi" & vbCrLf)
            Assert.Equal({"DapiTimeOut... Please try again"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_Register.PerformClick()))
            Assert.True(card.Button_Register.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterTakesTheHostOfTheLastDealerLine()
        ' Of the two dealer lines, the last one sets the host; with no credits line, the points
        ' stay 0.
        Using card = ChatRoom.Open(JobTests.Room & "Eve: Your dealer is Eve" & vbCrLf)
            card.Button_Register.PerformClick()
            Assert.Equal("Eve", card.TB_HostName.Text)
            Assert.Equal("0", card.TB_Points.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterTakesADealerLineThatOpensTheTranscript()
        ' A dealer line that is the first line of the transcript is still found.
        Using card = ChatRoom.Open("Dealer: Your dealer is Dealer" & vbCrLf & JobTests.Credits & vbCrLf)
            card.Button_Register.PerformClick()
            Assert.Equal("Dealer", card.TB_HostName.Text)
            Assert.Equal("ESP to Dealer: Register me!", ChatRoom.Transcript().Last())
            Assert.Equal("500", card.TB_Points.Text.Trim())
        End Using
    End Sub

    <Fact>
    Public Sub SpinsNeedAWholeTwentyFiveCharacterField()
        Using card = JobTests.Registered()
            Assert.Equal({"Error, No First Spins Found"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_StartSpin.PerformClick()))
            ' This field is one space short, 24 characters, so it is rejected like a missing spin.
            ChatRoom.Host("ESP from Dealer: FIRST:   17   05   00   40  52: $1490")
            Assert.Equal({"Error, No First Spins Found"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_StartSpin.PerformClick()))
            ' The short FIRST line still counts as newer start spins, so FinalSpin offers the
            ' start spin first. When the answer is No, it finds no FINAL line.
            Assert.Equal({"There are Newer Start spins, Do you want to Spin the Start instead ?", "Error, No Final Spins Found"},
                         ChatRoom.Answering(DialogResult.No, Sub() card.Button_FinalSpin.PerformClick()))
            ' After both failures, no reel has an image and SendHolds stays disabled.
            Assert.Null(card.Reel1.Image)
            Assert.False(card.Button_SendHolds.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ANewerSpinOfTheOtherKindIsOffered()
        Using card = JobTests.Registered()
            ChatRoom.Host(JobTests.First, JobTests.Final)
            ' FINAL follows FIRST, so StartSpin offers the finals. Answering Yes shows the final
            ' reels, where clicks set no hold.
            Assert.Equal({"There are Newer Final spins, Do you want to Spin the Finals instead ?"},
                         ChatRoom.Answering(DialogResult.Yes, Sub() card.Button_StartSpin.PerformClick()))
            Assert.Equal("Ace of Spades", card.Label1.Text)
            ChatRoom.ClickOn(card.Reel1)
            Assert.Equal("", card.Label_Reel1.Text)
            ' A new FIRST line makes the start spins newer; answering No keeps the final reels.
            ChatRoom.Host(JobTests.First)
            Assert.Equal({"There are Newer Start spins, Do you want to Spin the Start instead ?"},
                         ChatRoom.Answering(DialogResult.No, Sub() card.Button_FinalSpin.PerformClick()))
            Assert.Equal("Ace of Spades", card.Label1.Text)
            ' Answering Yes shows the start reels, and holds toggle again.
            ChatRoom.Answering(DialogResult.Yes, Sub() card.Button_FinalSpin.PerformClick())
            Assert.Equal("4 of Clubs", card.Label1.Text)
            ChatRoom.ClickOn(card.Reel1)
            Assert.Equal("HOLD", card.Label_Reel1.Text)
        End Using
    End Sub
End Class
