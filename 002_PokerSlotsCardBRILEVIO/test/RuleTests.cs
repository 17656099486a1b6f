/*
 * Checks the parsing rules underneath the jobs: how payout lines of 12, 11 or 10 values fill the
 * twelve payout labels depending on the latest joker line, which message each failed registration
 * shows, which dealer line wins, that spin lines need a full 25-character field, how the card
 * offers a newer spin of the other kind, and the name each card code gets. Message boxes are
 * answered through ChatRoom.Answering, whose returned texts show which boxes appeared and in what
 * order.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace PokerSlotsCardBRILEVIO.Tests
{
    /// <summary>The rules and error paths that the jobs rest on.</summary>
    public class RuleTests
    {
        /// <summary>
        /// Reads PayOut1 to PayOut12 in order, trimmed.
        /// </summary>
        private static string[] PayoutTable(Form1 card)
        {
            return Enumerable.Range(1, 12).Select(n => ChatRoom.Get<Label>(card, "PayOut" + n).Text.Trim()).ToArray();
        }

        [Fact]
        public void PayoutLinesOfElevenAndTenValuesFollowTheJokerRule()
        {
            using (var card = JobTests.Registered())
            {
                // With the joker active, eleven values fill PayOut1 to PayOut10 and the last goes
                // to PayOut12, leaving PayOut11 at N/A.
                ChatRoom.Host("Dealer: Joker Card is Active", "Dealer: Payouts:800:400:200:90:40:20:12:8:4:2:1", JobTests.First);
                card.Button_StartSpin.PerformClick();
                Assert.Equal(new[] { "800", "400", "200", "90", "40", "20", "12", "8", "4", "2", "N/A", "1" }, PayoutTable(card));
                // With no joker, PayOut1 is N/A and the eleven values fill PayOut2 to PayOut12.
                ChatRoom.Host("Dealer: No Joker in pack", "Dealer: Payouts:800:400:200:90:40:20:12:8:4:2:1", JobTests.First);
                card.Button_StartSpin.PerformClick();
                Assert.Equal(new[] { "N/A", "800", "400", "200", "90", "40", "20", "12", "8", "4", "2", "1" }, PayoutTable(card));
                // Ten values, read while the latest joker line still says no joker, leave both
                // PayOut1 and PayOut11 at N/A: 700 to 3 fill PayOut2 to PayOut10 and 1 goes to
                // PayOut12.
                ChatRoom.Host("Dealer: Payouts:700:300:150:60:30:16:9:6:3:1", JobTests.First);
                card.Button_StartSpin.PerformClick();
                Assert.Equal(new[] { "N/A", "700", "300", "150", "60", "30", "16", "9", "6", "3", "N/A", "1" }, PayoutTable(card));
            }
        }

        [Fact]
        public void RegisterReportsEachError()
        {
            // A null transcript deletes the chat file, which the card reports as the client not
            // running.
            using (var card = ChatRoom.Open(null))
            {
                Assert.Equal(new[] { "VZones is not running" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_Register.PerformClick()));
            }
            // Chat but no dealer line; the register button stays visible for another try.
            using (var card = ChatRoom.Open("Carol: hi all\r\n"))
            {
                Assert.Equal(new[] { "Error No Host Found" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_Register.PerformClick()));
                Assert.True(card.Button_Register.Visible);
            }
            // A line with no speaker prefix gives the time-out message and leaves the button
            // enabled.
            using (var card = ChatRoom.Open("hi\r\n"))
            {
                Assert.Equal(new[] { "DapiTimeOut... Please try again" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_Register.PerformClick()));
                Assert.True(card.Button_Register.Enabled);
            }
        }

        [Fact]
        public void RegisterTakesTheHostOfTheLastDealerLine()
        {
            // Two dealer lines; the later one sets the host, and with no credits line the points
            // stay 0.
            using (var card = ChatRoom.Open(JobTests.Room + "Eve: Your dealer is Eve\r\n"))
            {
                card.Button_Register.PerformClick();
                Assert.Equal("Eve", card.TB_HostName.Text);
                Assert.Equal("0", ChatRoom.Get<TextBox>(card, "TB_Points").Text);
            }
        }

        [Fact]
        public void RegisterTakesADealerLineThatOpensTheTranscript()
        {
            // The dealer line is the first line of the file, with nothing before it.
            using (var card = ChatRoom.Open("Dealer: Your dealer is Dealer\r\n" + JobTests.Credits + "\r\n"))
            {
                card.Button_Register.PerformClick();
                Assert.Equal("Dealer", card.TB_HostName.Text);
                Assert.Equal("ESP to Dealer: Register me!", ChatRoom.Transcript().Last());
                Assert.Equal("500", ChatRoom.Get<TextBox>(card, "TB_Points").Text.Trim());
            }
        }

        [Fact]
        public void SpinsNeedAWholeTwentyFiveCharacterField()
        {
            using (var card = JobTests.Registered())
            {
                // Registered alone has no FIRST line.
                Assert.Equal(new[] { "Error, No First Spins Found" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_StartSpin.PerformClick()));
                // Only two spaces before 52 make the field 24 characters instead of 25, so this
                // line is rejected too.
                ChatRoom.Host("ESP from Dealer: FIRST:   17   05   00   40  52: $1490");
                Assert.Equal(new[] { "Error, No First Spins Found" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_StartSpin.PerformClick()));
                // The short line still counts as a newer start line when finals are asked for;
                // declining leads to the missing-finals error, and the reels and the send-holds
                // button stay untouched.
                Assert.Equal(new[] { "There are Newer Start spins, Do you want to Spin the Start instead ?", "Error, No Final Spins Found" },
                             ChatRoom.Answering(DialogResult.No, () => card.Button_FinalSpin.PerformClick()));
                Assert.Null(card.Reel1.Image);
                Assert.False(card.Button_SendHolds.Enabled);
            }
        }

        [Fact]
        public void ANewerSpinOfTheOtherKindIsOffered()
        {
            using (var card = JobTests.Registered())
            {
                // FINAL follows FIRST, so a start spin offers the newer finals; Yes shows them,
                // and a click after a final sets no hold.
                ChatRoom.Host(JobTests.First, JobTests.Final);
                Assert.Equal(new[] { "There are Newer Final spins, Do you want to Spin the Finals instead ?" },
                             ChatRoom.Answering(DialogResult.Yes, () => card.Button_StartSpin.PerformClick()));
                Assert.Equal("Ace of Spades", card.Label1.Text);
                ChatRoom.ClickOn(card.Reel1);
                Assert.Equal("", card.Label_Reel1.Text);
                // FIRST is newer again: No keeps the final cards shown, Yes runs the start spin,
                // and holds work once more.
                ChatRoom.Host(JobTests.First);
                Assert.Equal(new[] { "There are Newer Start spins, Do you want to Spin the Start instead ?" },
                             ChatRoom.Answering(DialogResult.No, () => card.Button_FinalSpin.PerformClick()));
                Assert.Equal("Ace of Spades", card.Label1.Text);
                ChatRoom.Answering(DialogResult.Yes, () => card.Button_FinalSpin.PerformClick());
                Assert.Equal("4 of Clubs", card.Label1.Text);
                ChatRoom.ClickOn(card.Reel1);
                Assert.Equal("HOLD", card.Label_Reel1.Text);
            }
        }

        [Fact]
        public void EveryCardCodeHasItsName()
        {
            using (var card = JobTests.Registered())
            {
                // 13, 26 and 39 end the first three blocks of 13, and 11 and 50 are the eleventh
                // card of Spades and of Hearts.
                ChatRoom.Host("ESP from Dealer: FIRST:   13   26   39   11   50: $1490");
                card.Button_StartSpin.PerformClick();
                Assert.Equal(new[] { "King of Spades", "King of Clubs", "King of Dimonds", "Jack of Spades", "Jack of Hearts" }, JobTests.Names(card));
                // 12 is the twelfth of Spades; 23, 36 and 49 are the tenth of Clubs, Dimonds and
                // Hearts; 38 is the twelfth of Dimonds.
                ChatRoom.Host("ESP from Dealer: FIRST:   12   23   36   49   38: $1490");
                card.Button_StartSpin.PerformClick();
                Assert.Equal(new[] { "Queen of Spades", "10 of Clubs", "10 of Dimonds", "10 of Hearts", "Queen of Dimonds" }, JobTests.Names(card));
            }
        }
    }
}
