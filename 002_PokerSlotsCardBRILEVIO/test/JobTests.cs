/*
 * Drives each job through Form1 against a transcript file: ChatRoom.Open writes the file and sets
 * the environment the card reads, the test clicks buttons or labels, and the assertions read the
 * transcript back or inspect controls, several of them private and reached by reflection.
 * Registered builds the common starting point, a card that has already sent its registration to
 * the host Dealer and taken 500 credits. Host appends the lines for each step before the matching
 * button is clicked, so each step finds them as the newest lines in the file. Tests run one at a
 * time because they all share one transcript file and its environment variables.
 */
using System.Drawing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace PokerSlotsCardBRILEVIO.Tests
{
    /// <summary>One test a job of ../shared/JOBS.md, through Form1 as Main creates it.</summary>
    public class JobTests
    {
        /// <summary>
        /// A room with one ordinary chat line and a line naming the host Dealer; both end in a line
        /// feed so that later appends start new lines.
        /// </summary>
        internal const string Room = "Carol: hi all\r\nDealer: Your dealer is Dealer\r\n";
        /// <summary>
        /// The trailing amount, 500, is what registering is expected to put in TB_Points.
        /// </summary>
        internal const string Credits = "Dealer: The pokermachine is programmed for free games! Click 'Free Game' to activate your Free-Game-Mode! Amount of credits you get: 500";
        /// <summary>
        /// Twelve values, so they land one per label in PayOut1 through PayOut12.
        /// </summary>
        internal const string Payouts12 = "Dealer: Payouts:1000:500:250:100:50:25:15:10:5:3:2:1";
        /// <summary>
        /// Five reel codes in a 25-character field, each padded to five characters, then the
        /// credits; by the names asserted in these tests, codes run in blocks of 13 (1 to 13
        /// Spades, 14 to 26 Clubs, 27 to 39 Dimonds, 40 to 52 Hearts) and 00 is the Joker, so 17
        /// reads 4 of Clubs.
        /// </summary>
        internal const string First = "ESP from Dealer: FIRST:   17   05   00   40   52: $1490";
        /// <summary>
        /// 01, 14, 27 and 40 are the four Aces, 13 is the King of Spades, and $1600 becomes the
        /// credits.
        /// </summary>
        internal const string Final = "ESP from Dealer: FINAL:   01   14   27   40   13: $1600";

        /// <summary>A card registered with the host Dealer.</summary>
        internal static Form1 Registered(string buttons = "")
        {
            // The transcript then holds three lines, so the registration request becomes its
            // fourth.
            var card = ChatRoom.Open(Room + Credits + "\r\n", "Alice,Bob", buttons);
            card.Button_Register.PerformClick();
            return card;
        }

        /// <summary>
        /// Reads the five card-name labels in reel order.
        /// </summary>
        internal static string[] Names(Form1 card)
        {
            return new[] { card.Label1.Text, card.Label2.Text, card.Label3.Text, card.Label4.Text, card.Label5.Text };
        }

        [Fact]
        public void StartOpensSmallAndFillsTheArrays()
        {
            using (var card = ChatRoom.Open(""))
            {
                Assert.EndsWith(" v1.01", card.Text);
                // A new card opens at the size of the small group box, not the one with the payout
                // table.
                Assert.Equal(ChatRoom.Get<GroupBox>(card, "GB_SmallSize").Size, card.Size);
                // SpinIcons is indexed by card code, so entry 0 is PictureBox00 and entry 52 is
                // PictureBox52; Payouts is indexed from 1, so entry 12 is PayOut12.
                var icons = (PictureBox[])typeof(Form1).GetField("SpinIcons", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(card);
                var payouts = (Label[])typeof(Form1).GetField("Payouts", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(card);
                Assert.Same(ChatRoom.Get<PictureBox>(card, "PictureBox00"), icons[0]);
                Assert.Same(ChatRoom.Get<PictureBox>(card, "PictureBox52"), icons[52]);
                Assert.Same(ChatRoom.Get<Label>(card, "PayOut12"), payouts[12]);
            }
        }

        [Fact]
        public void RegisterSendsToTheHostAndTakesTheCredits()
        {
            using (var card = Registered())
            {
                Assert.Equal("Dealer", card.TB_HostName.Text);
                // Registering writes one request line addressed to the host it found.
                Assert.Equal("ESP to Dealer: Register me!", ChatRoom.Transcript().Last());
                Assert.Equal("500", ChatRoom.Get<TextBox>(card, "TB_Points").Text.Trim());
                // After registering, the register button hides and the start-spin button turns
                // blue.
                Assert.False(card.Button_Register.Visible);
                Assert.Equal(Color.Blue, card.Button_StartSpin.BackColor);
            }
            // A last line with no line feed after it is read to its end.
            using (var card = ChatRoom.Open(Room + Credits))
            {
                card.Button_Register.PerformClick();
                // Compared here without Trim, so the value read from an unterminated line carries
                // nothing extra.
                Assert.Equal("500", ChatRoom.Get<TextBox>(card, "TB_Points").Text);
            }
            // A dealer line spoken by someone other than Dealer still sets the host, here Eve.
            using (var card = ChatRoom.Open(Room + "Eve: Your dealer is Eve"))
            {
                card.Button_Register.PerformClick();
                Assert.Equal("Eve", card.TB_HostName.Text);
            }
        }

        [Fact]
        public void StartSpinShowsTheReelsPayoutsAndCredits()
        {
            using (var card = Registered())
            {
                // The payouts and the FIRST line are appended after registration, so the start
                // spin finds them as the newest lines.
                ChatRoom.Host(Payouts12, First);
                card.Button_StartSpin.PerformClick();
                // Each reel copies the image of the icon for its code: code 17 from PictureBox17,
                // code 00 from PictureBox00.
                Assert.Same(ChatRoom.Get<PictureBox>(card, "PictureBox17").Image, card.Reel1.Image);
                Assert.Same(ChatRoom.Get<PictureBox>(card, "PictureBox00").Image, card.Reel3.Image);
                Assert.Equal(new[] { "4 of Clubs", "5 of Spades", "Joker", "Ace of Hearts", "King of Hearts" }, Names(card));
                Assert.Equal("1490", ChatRoom.Get<TextBox>(card, "TB_Points").Text);
                // PayOut1 takes the first value, 1000, and PayOut11 the eleventh, 2.
                Assert.Equal("1000", ChatRoom.Get<Label>(card, "PayOut1").Text);
                Assert.Equal("2", ChatRoom.Get<Label>(card, "PayOut11").Text);
                // After a first spin, holds can be sent.
                Assert.Equal(Color.Blue, card.Button_SendHolds.BackColor);
                Assert.True(card.Button_SendHolds.Enabled);
                // Appended with no line feed; the second click must read this newer FIRST line to
                // its end and show 1510 rather than the earlier 1490.
                File.AppendAllText(ChatRoom.Chat, First.Replace("$1490", "$1510"));
                card.Button_StartSpin.PerformClick();
                Assert.Equal("1510", ChatRoom.Get<TextBox>(card, "TB_Points").Text);
            }
        }

        [Fact]
        public void HoldsToggleOnlyAfterAFirstSpin()
        {
            using (var card = Registered())
            {
                // Before any first spin, a click on a reel sets no hold.
                ChatRoom.ClickOn(card.Reel1);
                Assert.Equal("", card.Label_Reel1.Text);
                ChatRoom.Host(Payouts12, First);
                card.Button_StartSpin.PerformClick();
                // A reel picture, a card-name label (Label3 belongs to reel 3) and a hold label
                // all toggle a hold; the two clicks on Label_Reel5 cancel out.
                ChatRoom.ClickOn(card.Reel1);
                ChatRoom.ClickOn(card.Label3);
                ChatRoom.ClickOn(card.Label_Reel5);
                ChatRoom.ClickOn(card.Label_Reel5);
                Assert.Equal(new[] { "HOLD", "", "HOLD", "", "" },
                             new[] { card.Label_Reel1.Text, card.Label_Reel2.Text, card.Label_Reel3.Text, card.Label_Reel4.Text, card.Label_Reel5.Text });
                // A held reel's label turns black.
                Assert.Equal(Color.Black, card.Label_Reel1.BackColor);
                ChatRoom.Host(Final);
                // After the final spin the holds are cleared and further clicks no longer set one.
                card.Button_FinalSpin.PerformClick();
                Assert.Equal("", card.Label_Reel1.Text);
                ChatRoom.ClickOn(card.Reel2);
                Assert.Equal("", card.Label_Reel2.Text);
            }
        }

        [Fact]
        public void SendHoldsTellsTheHostWhichReelsAreHeld()
        {
            using (var card = Registered())
            {
                ChatRoom.Host(Payouts12, First);
                card.Button_StartSpin.PerformClick();
                ChatRoom.ClickOn(card.Label_Reel2);
                ChatRoom.ClickOn(card.Reel4);
                // Reels 2 and 4 are held, so the message lists one flag per reel in order, 1 for
                // held.
                card.Button_SendHolds.PerformClick();
                Assert.Equal("ESP to Dealer: I hold 0,1,0,1,0", ChatRoom.Transcript().Last());
                Assert.Equal("Holds Sent", card.Button_SendHolds.Text);
                Assert.Equal(Color.Blue, card.Button_FinalSpin.BackColor);
            }
        }

        [Fact]
        public void FinalSpinShowsTheFinalReelsAndOffersTheStartAgain()
        {
            using (var card = Registered())
            {
                // FINAL is the newest line, so the final spin runs without asking about start
                // spins.
                ChatRoom.Host(Payouts12, First, Final);
                card.Button_FinalSpin.PerformClick();
                Assert.Equal(new[] { "Ace of Spades", "Ace of Clubs", "Ace of Dimonds", "Ace of Hearts", "King of Spades" }, Names(card));
                Assert.Equal("1600", ChatRoom.Get<TextBox>(card, "TB_Points").Text);
                Assert.Equal(Color.Blue, card.Button_StartSpin.BackColor);
                // The send-holds button gets its first text back for the next round.
                Assert.Equal("Send Holds", card.Button_SendHolds.Text);
            }
        }

        [Fact]
        public void ChatButtonsSpeakAndThankTheHost()
        {
            using (var card = ChatRoom.Open(Room))
            {
                // Before registering there is no host, so thanking shows one error box and writes
                // nothing.
                Assert.Equal(new[] { "Error, No Host Name" }, ChatRoom.Answering(DialogResult.OK, () => card.Button_TYforHosting.PerformClick()));
            }
            using (var card = Registered())
            {
                // The transcript Registered leaves has four lines, so Skip(4) keeps exactly the
                // three lines these buttons write: two said aloud as Bob, the second avatar given
                // to Open, and one sent to the host only; the trailing marks are part of the
                // expected text.
                card.Button_WTG.PerformClick();
                card.Button_GoodLuck.PerformClick();
                card.Button_TYforHosting.PerformClick();
                Assert.Equal(new[] { "Bob: WTG ´", "Bob: Good Luck Everyone ´", "ESP to Dealer: Thank you for hosting ·" }, ChatRoom.Transcript().Skip(4));
            }
            using (var card = Registered("3,10"))
            {
                card.Button_TYforHosting.PerformClick();
                Assert.Equal("Bob: Thank you for hosting Dealer·", ChatRoom.Transcript().Last());
            }
        }

        [Fact]
        public void ViewMenuSwitchesSizeAndAlwaysOnTop()
        {
            using (var card = ChatRoom.Open(""))
            {
                // The payouts item switches to the large size and renames itself; a second click
                // goes back to the small size.
                card.MI_ViewPayouts.PerformClick();
                Assert.Equal(ChatRoom.Get<GroupBox>(card, "GB_LargeSize").Size, card.Size);
                Assert.Equal("Hide Payouts", card.MI_ViewPayouts.Text);
                card.MI_ViewPayouts.PerformClick();
                Assert.Equal(ChatRoom.Get<GroupBox>(card, "GB_SmallSize").Size, card.Size);
                // Always On Top toggles both TopMost and the item's check mark.
                card.MI_AlwaysOnTop.PerformClick();
                Assert.True(card.TopMost);
                Assert.True(card.MI_AlwaysOnTop.Checked);
                card.MI_AlwaysOnTop.PerformClick();
                Assert.False(card.TopMost);
            }
        }

        [Fact]
        public void FileMenuResetsOnYesAndExitCloses()
        {
            using (var card = Registered())
            {
                ChatRoom.Host(Payouts12, First);
                card.Button_StartSpin.PerformClick();
                ChatRoom.ClickOn(card.Reel1);
                // Answering No leaves everything in place, including the host.
                Assert.Equal(new[] { "Are you sure ?" }, ChatRoom.Answering(DialogResult.No, () => card.MI_ReSet.PerformClick()));
                Assert.Equal("Dealer", card.TB_HostName.Text);
                // Answering Yes clears the host, credits, names, holds and payouts, blanks the
                // reels, and returns the buttons to their state before registering.
                ChatRoom.Answering(DialogResult.Yes, () => card.MI_ReSet.PerformClick());
                Assert.Equal(new[] { "", "0", "", "", "0" },
                             new[] { card.TB_HostName.Text, ChatRoom.Get<TextBox>(card, "TB_Points").Text, card.Label1.Text, card.Label_Reel1.Text, ChatRoom.Get<Label>(card, "PayOut1").Text });
                Assert.Same(ChatRoom.Get<PictureBox>(card, "PB_Blank").Image, card.Reel1.Image);
                Assert.True(card.Button_Register.Visible);
                Assert.False(card.Button_StartSpin.Enabled);
                Assert.Equal(Control.DefaultBackColor, card.Button_SendHolds.BackColor);
                // After a reset, clicks set no hold until a new first spin.
                ChatRoom.ClickOn(card.Reel2);
                Assert.Equal("", card.Label_Reel2.Text);
                // Exit closes and disposes the card.
                card.MI_Exit.PerformClick();
                Assert.True(card.IsDisposed);
            }
        }
    }
}
