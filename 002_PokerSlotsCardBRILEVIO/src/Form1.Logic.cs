using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace PokerSlotsCardBRILEVIO
{
    public partial class Form1 : Form
    {
        private void Form1_Load(object sender, EventArgs e)
        {
            this.Text = this.Text + " v1.01";
            // The form opens at the size of GB_SmallSize, so that group box sets the starting layout.
            this.Size = this._GB_SmallSize.Size;
            string appName = "PokerSlotsCard";
            Form1.DapiStart(ref appName);
            // Must run before any spin or payout code, since that code indexes SpinIcons and Payouts.
            this.SetControlArray();
        }

        private void Form1_Closed(object sender, EventArgs e)
        {
            // Pairs with DapiStart in Form1_Load.
            Form1.DapiStop();
        }

        public void SetControlArray()
        {
            // SpinIcons has 53 entries, 0 to 52, the same range of codes that Returnitem names.
            PictureBox[] icons = new PictureBox[] { this._PictureBox00, this._PictureBox1, this._PictureBox2, this._PictureBox3, this._PictureBox4, this._PictureBox5, this._PictureBox6, this._PictureBox7, this._PictureBox8, this._PictureBox9, this._PictureBox10, this._PictureBox11, this._PictureBox12, this._PictureBox13, this._PictureBox14, this._PictureBox15, this._PictureBox16, this._PictureBox17, this._PictureBox18, this._PictureBox19, this._PictureBox20, this._PictureBox21, this._PictureBox22, this._PictureBox23, this._PictureBox24, this._PictureBox25, this._PictureBox26, this._PictureBox27, this._PictureBox28, this._PictureBox29, this._PictureBox30, this._PictureBox31, this._PictureBox32, this._PictureBox33, this._PictureBox34, this._PictureBox35, this._PictureBox36, this._PictureBox37, this._PictureBox38, this._PictureBox39, this._PictureBox40, this._PictureBox41, this._PictureBox42, this._PictureBox43, this._PictureBox44, this._PictureBox45, this._PictureBox46, this._PictureBox47, this._PictureBox48, this._PictureBox49, this._PictureBox50, this._PictureBox51, this._PictureBox52 };
            icons.CopyTo(this.SpinIcons, 0);
            // Payouts is filled from 1 to 12; index 0 is never set, and GetPayouts only uses 1 to 12.
            Label[] payouts = new Label[] { this._PayOut1, this._PayOut2, this._PayOut3, this._PayOut4, this._PayOut5, this._PayOut6, this._PayOut7, this._PayOut8, this._PayOut9, this._PayOut10, this._PayOut11, this._PayOut12 };
            payouts.CopyTo(this.Payouts, 1);
        }

        /// <summary>
        /// Speaks the text in the room, or sends it by ESP to the host, and keeps the button
        /// disabled for at least 300 ms counted from before the call, as WTG, Good Luck and TY for
        /// Hosting each do with their own pair of times.
        /// </summary>
        private void Button_WTG_Click(object sender, EventArgs e)
        {
            this.Button_WTG.Enabled = false;
            this.Time1 = DateAndTime.Now;
            string txt = "WTG ´";
            Form1.DapiSpeak(ref txt, 5000);
            Form1.WaitOut(this.Time1, ref this.Time2);
            this.Button_WTG.Enabled = true;
        }

        /// <summary>
        /// Waits on the UI thread until 300 ms have passed since start, so the button stays
        /// disabled until then; now is left at the last time read.
        /// </summary>
        private static void WaitOut(DateTime start, ref DateTime now)
        {
            now = DateAndTime.Now;
            while (now.Subtract(start).TotalMilliseconds < 300.0)
                now = DateAndTime.Now;
        }

        private void Button_GoodLuck_Click(object sender, EventArgs e)
        {
            this.Button_GoodLuck.Enabled = false;
            this.Time3 = DateAndTime.Now;
            string txt = "Good Luck Everyone ´";
            Form1.DapiSpeak(ref txt, 5000);
            Form1.WaitOut(this.Time3, ref this.Time4);
            this.Button_GoodLuck.Enabled = true;
        }

        private void Button_TYforHosting_Click(object sender, EventArgs e)
        {
            this.Button_TYforHosting.Enabled = false;
            if (this.TB_HostName.Text == "")
            {
                Interaction.MsgBox("Error, No Host Name");
            }
            else
            {
                this.Time5 = DateAndTime.Now;
                // When DapiIsButtonActive(10) is true the thanks are spoken with the host name in
                // them; otherwise the text goes by ESP to the host.
                if (Form1.DapiIsButtonActive(10))
                {
                    string txt = "Thank you for hosting " + this.TB_HostName.Text + "·";
                    Form1.DapiSpeak(ref txt, 5000);
                }
                else
                {
                    string avatar = this.TB_HostName.Text;
                    string txt = "Thank you for hosting ·";
                    Form1.DapiESP(ref avatar, ref txt, 5000);
                }
                Form1.WaitOut(this.Time5, ref this.Time6);
            }
            this.Button_TYforHosting.Enabled = true;
        }

        private void Button_Register_Click(object sender, EventArgs e)
        {
            this.Button_Register.Enabled = false;
            if (!Form1.DapiIsVZThere())
            {
                Interaction.MsgBox("VZones is not running");
                this.Button_Register.Enabled = true;
                return;
            }

            // The chat text is read once with a 1500 ms timeout; everything below searches this
            // copy only.
            this.ReadChat(1500);
            // Five characters or fewer is treated as a timeout.
            if (this.RTB_Temp.TextLength <= 5)
            {
                Interaction.MsgBox("DapiTimeOut... Please try again");
                this.Button_Register.Enabled = true;
                return;
            }
            this.TB_HostName.Text = "";
            int instrreply = 0;
            int instrreply2 = 1;
            int temp = 1;
            // Leaves instrreply at the last dealer line and temp at the match before it, or 0 when
            // there was only one.
            while (instrreply2 > 0)
            {
                instrreply2 = Strings.InStr(instrreply + 1, this.RTB_Temp.Text, ": Your dealer is ");
                if (instrreply2 > 0)
                {
                    temp = instrreply;
                    instrreply = instrreply2;
                }
            }
            if (instrreply > 0)
            {
                int instrreply3 = temp;
                // find the start of the line; the text is searched as if its last line ended in
                // CR LF too
                while (instrreply3 < instrreply)
                {
                    instrreply3 = Strings.InStr(temp + 1, this.RTB_Temp.Text + "\r\n", "\n");
                    if (instrreply3 < instrreply)
                        temp = instrreply3;
                }
                // The host name runs from after that line feed up to the first ": ".
                instrreply3 = Strings.InStr(temp + 1, this.RTB_Temp.Text, ": ");
                this.TB_HostName.Text = Strings.Mid(this.RTB_Temp.Text, temp + 1, instrreply3 - temp - 1);
            }

            if (this.TB_HostName.Text == "")
            {
                Interaction.MsgBox("Error No Host Found");
                this.Button_Register.Enabled = true;
                return;
            }
            string avatar = this.TB_HostName.Text;
            string txt = "Register me!";
            if (!Form1.DapiESP(ref avatar, ref txt, 5000))
            {
                Interaction.MsgBox("DapiTimeOut... Please try again");
                this.Button_Register.Enabled = true;
                return;
            }
            // The credit reply is searched in the text read before "Register me!" was sent, so
            // only a reply already in the log is found; when none is there TB_Points keeps its
            // old value.
            instrreply = Strings.InStr(temp + 1, this.RTB_Temp.Text, "\n" + this.TB_HostName.Text + ": The pokermachine is programmed for free games! Click 'Free Game' to activate your Free-Game-Mode! Amount of credits you get: ");
            if (instrreply > 0)
            {
                // 17 is the length of "credits you get: "; the credits run from there to the line feed.
                temp = Strings.InStr(instrreply, this.RTB_Temp.Text, "credits you get: ") + 17;
                instrreply = Strings.InStr(temp, this.RTB_Temp.Text + "\r\n", "\n");
                this._TB_Points.Text = Strings.Mid(this.RTB_Temp.Text, temp, instrreply - temp);
            }
            // hide register button and show other buttons
            this.Button_StartSpin.Enabled = true;
            this.Button_SendHolds.Enabled = true;
            this.Button_FinalSpin.Enabled = true;
            this.Button_Register.SendToBack();
            this.Button_Register.Visible = false;
            // FinalButtons shows Start Spin as the next step and disables Send Holds again.
            this.FinalButtons();
        }

        /// <summary>
        /// Copies the chat text into RTB_Temp, which the spin and register code search.
        /// </summary>
        private void ReadChat(int timeout)
        {
            string buffer = new string('\0', 32678);
            this.RTB_Temp.Text = Form1.DapiGetText(ref buffer, buffer.Length, timeout);
        }

        /// <summary>
        /// Keeps only the ASCII digits, e.g. "1,250 cr" gives 1250; with no digits it returns 0.
        /// </summary>
        private int MakeNumber(string code)
        {
            string newnumber = "";
            for (int i = 1; i <= code.Length; i++)
            {
                int ascii = Strings.Asc(Strings.Mid(code, i, 1));
                if (ascii > 47 && ascii < 58)
                    newnumber = newnumber + Strings.Mid(code, i, 1);
            }
            return newnumber == "" ? 0 : int.Parse(newnumber);
        }

        /// <summary>
        /// Card codes: 0 is the Joker, then 13 per suit from Ace to King: 1 to 13 Spades, 14 to 26
        /// Clubs, 27 to 39 Dimonds, 40 to 52 Hearts. Any other code gives "".
        /// </summary>
        private string Returnitem(int Spin)
        {
            if (Spin == 0)
                return "Joker";
            if (Spin < 0 || Spin > 52)
                return "";
            string[] suits = new string[] { "Spades", "Clubs", "Dimonds", "Hearts" };
            string[] faces = new string[] { "King", "Ace", "2", "3", "4", "5", "6", "7", "8", "9", "10", "Jack", "Queen" };
            return faces[Spin % 13] + " of " + suits[(Spin - 1) / 13];
        }

        private void Button_StartSpin_Click(object sender, EventArgs e)
        {
            this.Button_StartSpin.Enabled = false;
            this.RTB_Temp.Clear();
            // 5000 ms timeout; StartSpins searches only this copy.
            this.ReadChat(5000);
            this.StartSpins();
            this.Button_StartSpin.Enabled = true;
        }

        private void Button_FinalSpin_Click(object sender, EventArgs e)
        {
            this.Button_FinalSpin.Enabled = false;
            this.RTB_Temp.Clear();
            this.ReadChat(5000);
            this.FinalSpins();
            this.Button_FinalSpin.Enabled = true;
        }

        /// <summary>
        /// Position one past the start of the last line that holds the text, or 1 when none does.
        /// </summary>
        private int AfterLast(string text)
        {
            int instrreply2 = 1;
            int instrreply = 1;
            while (instrreply > 0)
            {
                instrreply = Strings.InStr(instrreply2, this.RTB_Temp.Text, text);
                if (instrreply > 0)
                    instrreply2 = instrreply + 1;
            }
            return instrreply2;
        }

        /// <summary>
        /// Reads the host's last "Payouts:" line into Payouts[1] to Payouts[12], splitting on ":".
        /// </summary>
        private void GetPayouts()
        {
            int instrreply2 = this.AfterLast("\n" + this.TB_HostName.Text + ": Payouts:");
            if (instrreply2 <= 1)
                return;
            // 10 is the length of ": Payouts:", so instrreply points at the first value.
            int instrreply = Strings.InStr(instrreply2, this.RTB_Temp.Text, ": Payouts:") + 10;
            int newline = Strings.InStr(instrreply, this.RTB_Temp.Text, "\n");
            instrreply2 = Strings.InStr(instrreply, this.RTB_Temp.Text, ":");
            int i = 1;
            // Each value ends at a ":"; a ":" past the line feed belongs to a later line.
            while (i < 13 && instrreply2 > 0 && instrreply2 <= newline)
            {
                this.Payouts[i].Text = Strings.Mid(this.RTB_Temp.Text, instrreply, instrreply2 - instrreply);
                instrreply = instrreply2 + 1;
                instrreply2 = Strings.InStr(instrreply, this.RTB_Temp.Text, ":");
                i++;
            }
            // The last value has no ":" after it and ends at the line feed; i stays one more than
            // the count of ":"-terminated values.
            if (instrreply < newline && i < 13)
                this.Payouts[i].Text = Strings.Mid(this.RTB_Temp.Text, instrreply, newline - instrreply);

            // 10 values: the first 9 move to slots 2 to 10, the last to 12, and slots 1 and 11
            // show "N/A". A 12-value line leaves i = 12 and needs no shift.
            if (i == 10)
            {
                this.Payouts[12].Text = this.Payouts[10].Text;
                for (int cc = 1; cc <= 9; cc++)
                    this.Payouts[11 - cc].Text = this.Payouts[10 - cc].Text;
                this.Payouts[1].Text = "N/A";
                this.Payouts[11].Text = "N/A";
            }
            else if (i == 11)
            {
                this.Payouts[12].Text = this.Payouts[11].Text;
                // A "Joker Card is Active" after the host's last "No Joker in pack" keeps the
                // values in 1 to 10 and marks 11 "N/A"; otherwise they shift to 2 to 11 and slot 1
                // shows "N/A".
                instrreply2 = this.AfterLast("\n" + this.TB_HostName.Text + ": No Joker in pack");
                if (Strings.InStr(instrreply2, this.RTB_Temp.Text, "\n" + this.TB_HostName.Text + ": Joker Card is Active") > 0)
                {
                    this.Payouts[11].Text = "N/A";
                }
                else
                {
                    for (int cc = 1; cc <= 10; cc++)
                        this.Payouts[12 - cc].Text = this.Payouts[11 - cc].Text;
                    this.Payouts[1].Text = "N/A";
                }
            }
        }

        private void StartSpins()
        {
            // Payouts are refreshed before the spin line is read.
            this.GetPayouts();
            int instrreply2 = this.AfterLast("\nESP from " + this.TB_HostName.Text + ": FIRST:");
            // Any ": FINAL:" after that point counts as newer.
            if (Strings.InStr(instrreply2, this.RTB_Temp.Text, ": FINAL:") > 0
                && Interaction.MsgBox("There are Newer Final spins, Do you want to Spin the Finals instead ?", MsgBoxStyle.YesNo) == MsgBoxResult.Yes)
            {
                this.FinalSpins();
                return;
            }
            if (this.ShowSpins(instrreply2, ": FIRST:"))
            {
                this.StartButtons();
                // FinalSpins sets it back to false.
                this.FirstSpin = true;
            }
            else
            {
                Interaction.MsgBox("Error, No First Spins Found");
            }
        }

        /// <summary>
        /// Mirrors StartSpins for the host's last FINAL line, offering the FIRST line instead when
        /// a newer one is in the text.
        /// </summary>
        private void FinalSpins()
        {
            int instrreply2 = this.AfterLast("\nESP from " + this.TB_HostName.Text + ": FINAL:");
            if (Strings.InStr(instrreply2, this.RTB_Temp.Text, ": FIRST:") > 0
                && Interaction.MsgBox("There are Newer Start spins, Do you want to Spin the Start instead ?", MsgBoxStyle.YesNo) == MsgBoxResult.Yes)
            {
                this.StartSpins();
                return;
            }
            if (this.ShowSpins(instrreply2, ": FINAL:"))
            {
                this.FinalButtons();
                this.FirstSpin = false;
            }
            else
            {
                Interaction.MsgBox("Error, No Final Spins Found");
            }
        }

        /// <summary>
        /// Shows the reels and credits of the spin line found at instrreply2 (1: none found). The
        /// cards field between the colons must be exactly 25 characters; the credits start three
        /// characters after the colon that ends it and stop before the character ahead of the
        /// line feed. A last line is read as if it ended in CR LF.
        /// </summary>
        private bool ShowSpins(int instrreply2, string kind)
        {
            if (instrreply2 <= 1)
                return false;
            // 8 is the length of ": FIRST:" and ": FINAL:".
            int instrreply = Strings.InStr(instrreply2, this.RTB_Temp.Text, kind) + 8;
            instrreply2 = Strings.InStr(instrreply, this.RTB_Temp.Text, ":");
            if (instrreply2 - instrreply != 25)
                return false;
            this.NormalSpins(Strings.Mid(this.RTB_Temp.Text, instrreply, instrreply2 - instrreply));
            instrreply = instrreply2 + 3;
            instrreply2 = Strings.InStr(instrreply, this.RTB_Temp.Text + "\r\n", "\n") - 1;
            this._TB_Points.Text = Strings.Mid(this.RTB_Temp.Text, instrreply, instrreply2 - instrreply);
            return true;
        }

        /// <summary>
        /// Reads five two-character reel numbers, one every five characters from characters 4-5,
        /// shows their pictures and names, and clears every hold.
        /// </summary>
        private void NormalSpins(string SpinCode)
        {
            PictureBox[] reels = this.Reels();
            Label[] names = this.CardNames();
            int[] results = new int[5];
            // An index outside SpinIcons throws here, before any caption or hold label is updated.
            for (int n = 0; n < 5; n++)
            {
                results[n] = this.MakeNumber(Strings.Mid(SpinCode, 4 + 5 * n, 2));
                reels[n].Image = this.SpinIcons[results[n]].Image;
            }
            for (int n = 0; n < 5; n++)
                names[n].Text = this.Returnitem(results[n]);
            foreach (Label hold in this.HoldLabels())
                Form1.SetHold(hold, false);
        }

        private PictureBox[] Reels()
        {
            return new PictureBox[] { this.Reel1, this.Reel2, this.Reel3, this.Reel4, this.Reel5 };
        }

        private Label[] CardNames()
        {
            return new Label[] { this.Label1, this.Label2, this.Label3, this.Label4, this.Label5 };
        }

        private Label[] HoldLabels()
        {
            return new Label[] { this.Label_Reel1, this.Label_Reel2, this.Label_Reel3, this.Label_Reel4, this.Label_Reel5 };
        }

        /// <summary>
        /// The label text "HOLD" is the only record of a hold, because Send Holds compares against it.
        /// </summary>
        private static void SetHold(Label hold, bool held)
        {
            hold.Text = held ? "HOLD" : "";
            hold.BackColor = held ? Color.Black : Color.WhiteSmoke;
            hold.ForeColor = held ? Color.WhiteSmoke : Color.Black;
        }

        /// <summary>
        /// Each reel has three click targets: its picture, its card name and its hold label. A hold
        /// can only be set after a first spin.
        /// </summary>
        private void ToggleHold(Label hold)
        {
            Form1.SetHold(hold, !(hold.Text == "HOLD" || !this.FirstSpin));
        }

        private void Reel1_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel1); }
        private void Reel2_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel2); }
        private void Reel3_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel3); }
        private void Reel4_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel4); }
        private void Reel5_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel5); }
        private void Label1_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel1); }
        private void Label2_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel2); }
        private void Label3_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel3); }
        private void Label4_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel4); }
        private void Label5_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel5); }
        private void Label_Reel1_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel1); }
        private void Label_Reel2_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel2); }
        private void Label_Reel3_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel3); }
        private void Label_Reel4_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel4); }
        private void Label_Reel5_Click(object sender, EventArgs e) { this.ToggleHold(this.Label_Reel5); }

        private void Button_SendHolds_Click(object sender, EventArgs e)
        {
            this.Button_SendHolds.Enabled = false;
            // Each hold becomes 1 if held and 0 if not, in reel order.
            string[] holds = Array.ConvertAll(this.HoldLabels(), hold => hold.Text == "HOLD" ? "1" : "0");
            string avatar = this.TB_HostName.Text;
            string txt = "I hold " + string.Join(",", holds);
            if (Form1.DapiESP(ref avatar, ref txt, 5000))
                this.HoldsButtons();
            else
                Interaction.MsgBox("DapiTimeOut... Please try again");
            this.Button_SendHolds.Enabled = true;
        }

        /// <summary>
        /// Shows the next step in blue: Start Spin, Send Holds or Final Spin.
        /// </summary>
        private void ColourButtons(Button next)
        {
            foreach (Button button in new Button[] { this.Button_StartSpin, this.Button_SendHolds, this.Button_FinalSpin })
            {
                button.BackColor = button == next ? Color.Blue : Control.DefaultBackColor;
                button.ForeColor = button == next ? Color.Snow : Control.DefaultForeColor;
            }
            this._GB_PayOuts.Focus();
        }

        // After a first spin, Send Holds is the next step and enabled.
        private void StartButtons()
        {
            this.Button_SendHolds.Text = "Send Holds";
            this.Button_SendHolds.Enabled = true;
            this.ColourButtons(this.Button_SendHolds);
        }

        // After holds are sent, Final Spin is the next step.
        private void HoldsButtons()
        {
            this.Button_SendHolds.Text = "Holds Sent";
            this.ColourButtons(this.Button_FinalSpin);
        }

        // After a final spin or registration, Start Spin is the next step, and Send Holds stays
        // disabled until the next first spin.
        private void FinalButtons()
        {
            this.Button_SendHolds.Text = "Send Holds";
            this.Button_SendHolds.Enabled = false;
            this.ColourButtons(this.Button_StartSpin);
        }

        private void MI_ViewPayouts_Click(object sender, EventArgs e)
        {
            // The menu caption doubles as the show/hide state.
            if (this.MI_ViewPayouts.Text == "Show Payouts")
            {
                this.MI_ViewPayouts.Text = "Hide Payouts";
                this.Size = this._GB_LargeSize.Size;
            }
            else
            {
                this.MI_ViewPayouts.Text = "Show Payouts";
                this.Size = this._GB_SmallSize.Size;
            }
        }

        private void MI_AlwaysOnTop_Click(object sender, EventArgs e)
        {
            // TopMost and the check mark are changed together so that they always agree.
            this.TopMost = !this.MI_AlwaysOnTop.Checked;
            this.MI_AlwaysOnTop.Checked = this.TopMost;
        }

        /// <summary>
        /// Nothing changes unless the user answers Yes.
        /// </summary>
        private void MI_ReSet_Click(object sender, EventArgs e)
        {
            if (Interaction.MsgBox("Are you sure ?", MsgBoxStyle.YesNo) != MsgBoxResult.Yes)
                return;
            this.Button_Register.Enabled = true;
            this.TB_HostName.Clear();
            this.Button_StartSpin.Enabled = false;
            this.Button_SendHolds.Enabled = false;
            this.Button_FinalSpin.Enabled = false;
            this.TB_HostName.SendToBack();
            this.Button_Register.Visible = true;
            this._TB_Points.Text = "0";
            foreach (PictureBox reel in this.Reels())
                reel.Image = this._PB_Blank.Image;
            foreach (Label hold in this.HoldLabels())
                Form1.SetHold(hold, false);
            foreach (Label name in this.CardNames())
                name.Text = "";
            // Clearing FirstSpin blocks new holds until it is set again.
            this.FirstSpin = false;
            this.ColourButtons(null);
            this.Button_SendHolds.Text = "Send Holds";
            for (int c = 1; c <= 12; c++)
                this.Payouts[c].Text = "0";
        }

        private void MI_Exit_Click(object sender, EventArgs e)
        {
            this.Close();
        }
    }
}
