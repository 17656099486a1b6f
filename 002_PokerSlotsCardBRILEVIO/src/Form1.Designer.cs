using System;
using System.Windows.Forms;

namespace PokerSlotsCardBRILEVIO
{
    public partial class Form1 : Form
    {
        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
            this.RTB_Temp = new System.Windows.Forms.RichTextBox();
            this.Button_StartSpin = new System.Windows.Forms.Button();
            this.TB_HostName = new System.Windows.Forms.TextBox();
            this.Button_WTG = new System.Windows.Forms.Button();
            this.Button_GoodLuck = new System.Windows.Forms.Button();
            this.Button_TYforHosting = new System.Windows.Forms.Button();
            this.Button_Register = new System.Windows.Forms.Button();
            this.Reel1 = new System.Windows.Forms.PictureBox();
            this.Reel2 = new System.Windows.Forms.PictureBox();
            this.Reel3 = new System.Windows.Forms.PictureBox();
            this.Label_Reel2 = new System.Windows.Forms.Label();
            this.Label_Reel3 = new System.Windows.Forms.Label();
            this.Label_Reel1 = new System.Windows.Forms.Label();
            this.Button_SendHolds = new System.Windows.Forms.Button();
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this._Label13 = new System.Windows.Forms.Label();
            this._Label15 = new System.Windows.Forms.Label();
            this._Label16 = new System.Windows.Forms.Label();
            this._PayOut1 = new System.Windows.Forms.Label();
            this._PayOut2 = new System.Windows.Forms.Label();
            this._PayOut3 = new System.Windows.Forms.Label();
            this._PayOut4 = new System.Windows.Forms.Label();
            this._PayOut5 = new System.Windows.Forms.Label();
            this._PayOut6 = new System.Windows.Forms.Label();
            this._PayOut7 = new System.Windows.Forms.Label();
            this._PayOut8 = new System.Windows.Forms.Label();
            this._PayOut9 = new System.Windows.Forms.Label();
            this._PayOut10 = new System.Windows.Forms.Label();
            this._PayOut11 = new System.Windows.Forms.Label();
            this._Label6 = new System.Windows.Forms.Label();
            this._Label7 = new System.Windows.Forms.Label();
            this._Label8 = new System.Windows.Forms.Label();
            this._Label10 = new System.Windows.Forms.Label();
            this._Label11 = new System.Windows.Forms.Label();
            this._Label9 = new System.Windows.Forms.Label();
            this._Label14 = new System.Windows.Forms.Label();
            this._Label12 = new System.Windows.Forms.Label();
            this._Label_Activate = new System.Windows.Forms.Label();
            this._PayOut12 = new System.Windows.Forms.Label();
            this.Button_FinalSpin = new System.Windows.Forms.Button();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this._TB_Points = new System.Windows.Forms.TextBox();
            this._PB_Blank = new System.Windows.Forms.PictureBox();
            this._GB_PayOuts = new System.Windows.Forms.GroupBox();
            this._GB_SmallSize = new System.Windows.Forms.GroupBox();
            this._GB_LargeSize = new System.Windows.Forms.GroupBox();
            this._MainMenu1 = new System.Windows.Forms.MainMenu();
            this._MenuItem1 = new System.Windows.Forms.MenuItem();
            this.MI_ReSet = new System.Windows.Forms.MenuItem();
            this._MenuItem4 = new System.Windows.Forms.MenuItem();
            this.MI_Exit = new System.Windows.Forms.MenuItem();
            this._MenuItem5 = new System.Windows.Forms.MenuItem();
            this.MI_ViewPayouts = new System.Windows.Forms.MenuItem();
            this.MI_AlwaysOnTop = new System.Windows.Forms.MenuItem();
            this._PictureBox1 = new System.Windows.Forms.PictureBox();
            this._PictureBox00 = new System.Windows.Forms.PictureBox();
            this._PictureBox13 = new System.Windows.Forms.PictureBox();
            this._PictureBox3 = new System.Windows.Forms.PictureBox();
            this._PictureBox4 = new System.Windows.Forms.PictureBox();
            this._PictureBox5 = new System.Windows.Forms.PictureBox();
            this._PictureBox6 = new System.Windows.Forms.PictureBox();
            this._PictureBox7 = new System.Windows.Forms.PictureBox();
            this._PictureBox8 = new System.Windows.Forms.PictureBox();
            this._PictureBox9 = new System.Windows.Forms.PictureBox();
            this._PictureBox10 = new System.Windows.Forms.PictureBox();
            this._PictureBox11 = new System.Windows.Forms.PictureBox();
            this._PictureBox12 = new System.Windows.Forms.PictureBox();
            this._PictureBox2 = new System.Windows.Forms.PictureBox();
            this._PictureBox14 = new System.Windows.Forms.PictureBox();
            this._PictureBox15 = new System.Windows.Forms.PictureBox();
            this._PictureBox16 = new System.Windows.Forms.PictureBox();
            this._PictureBox17 = new System.Windows.Forms.PictureBox();
            this._PictureBox18 = new System.Windows.Forms.PictureBox();
            this._PictureBox19 = new System.Windows.Forms.PictureBox();
            this._PictureBox20 = new System.Windows.Forms.PictureBox();
            this._PictureBox21 = new System.Windows.Forms.PictureBox();
            this._PictureBox22 = new System.Windows.Forms.PictureBox();
            this._PictureBox23 = new System.Windows.Forms.PictureBox();
            this._PictureBox24 = new System.Windows.Forms.PictureBox();
            this._PictureBox25 = new System.Windows.Forms.PictureBox();
            this._PictureBox26 = new System.Windows.Forms.PictureBox();
            this._PictureBox27 = new System.Windows.Forms.PictureBox();
            this._PictureBox28 = new System.Windows.Forms.PictureBox();
            this._PictureBox29 = new System.Windows.Forms.PictureBox();
            this._PictureBox30 = new System.Windows.Forms.PictureBox();
            this._PictureBox31 = new System.Windows.Forms.PictureBox();
            this._PictureBox32 = new System.Windows.Forms.PictureBox();
            this._PictureBox33 = new System.Windows.Forms.PictureBox();
            this._PictureBox34 = new System.Windows.Forms.PictureBox();
            this._PictureBox35 = new System.Windows.Forms.PictureBox();
            this._PictureBox36 = new System.Windows.Forms.PictureBox();
            this._PictureBox37 = new System.Windows.Forms.PictureBox();
            this._PictureBox38 = new System.Windows.Forms.PictureBox();
            this._PictureBox39 = new System.Windows.Forms.PictureBox();
            this._PictureBox40 = new System.Windows.Forms.PictureBox();
            this._PictureBox41 = new System.Windows.Forms.PictureBox();
            this._PictureBox42 = new System.Windows.Forms.PictureBox();
            this._PictureBox43 = new System.Windows.Forms.PictureBox();
            this._PictureBox44 = new System.Windows.Forms.PictureBox();
            this._PictureBox45 = new System.Windows.Forms.PictureBox();
            this._PictureBox46 = new System.Windows.Forms.PictureBox();
            this._PictureBox47 = new System.Windows.Forms.PictureBox();
            this._PictureBox48 = new System.Windows.Forms.PictureBox();
            this._PictureBox49 = new System.Windows.Forms.PictureBox();
            this._PictureBox50 = new System.Windows.Forms.PictureBox();
            this._PictureBox51 = new System.Windows.Forms.PictureBox();
            this._PictureBox52 = new System.Windows.Forms.PictureBox();
            this.Reel4 = new System.Windows.Forms.PictureBox();
            this.Label_Reel4 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.Reel5 = new System.Windows.Forms.PictureBox();
            this.Label_Reel5 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this._GB_PayOuts.SuspendLayout();
            this._GB_LargeSize.SuspendLayout();
            this.SuspendLayout();
            //
            //RTB_Temp
            //
            this.RTB_Temp.Location = new System.Drawing.Point(624, 136);
            this.RTB_Temp.Name = "RTB_Temp";
            this.RTB_Temp.ReadOnly = true;
            this.RTB_Temp.Size = new System.Drawing.Size(40, 48);
            this.RTB_Temp.TabIndex = 9;
            this.RTB_Temp.TabStop = false;
            this.RTB_Temp.Text = "";
            //
            //Button_StartSpin
            //
            this.Button_StartSpin.Enabled = false;
            this.Button_StartSpin.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button_StartSpin.Location = new System.Drawing.Point(0, 112);
            this.Button_StartSpin.Name = "Button_StartSpin";
            this.Button_StartSpin.Size = new System.Drawing.Size(88, 24);
            this.Button_StartSpin.TabIndex = 10;
            this.Button_StartSpin.Text = "Start";
            //
            //TB_HostName
            //
            this.TB_HostName.BackColor = System.Drawing.Color.WhiteSmoke;
            this.TB_HostName.Location = new System.Drawing.Point(0, 136);
            this.TB_HostName.Name = "TB_HostName";
            this.TB_HostName.ReadOnly = true;
            this.TB_HostName.Size = new System.Drawing.Size(144, 20);
            this.TB_HostName.TabIndex = 11;
            this.TB_HostName.Text = "";
            this.TB_HostName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            //
            //Button_WTG
            //
            this.Button_WTG.Location = new System.Drawing.Point(216, 160);
            this.Button_WTG.Name = "Button_WTG";
            this.Button_WTG.Size = new System.Drawing.Size(64, 24);
            this.Button_WTG.TabIndex = 12;
            this.Button_WTG.Text = "WTG";
            //
            //Button_GoodLuck
            //
            this.Button_GoodLuck.Location = new System.Drawing.Point(120, 160);
            this.Button_GoodLuck.Name = "Button_GoodLuck";
            this.Button_GoodLuck.Size = new System.Drawing.Size(88, 24);
            this.Button_GoodLuck.TabIndex = 12;
            this.Button_GoodLuck.Text = "Good Luck";
            //
            //Button_TYforHosting
            //
            this.Button_TYforHosting.Location = new System.Drawing.Point(0, 160);
            this.Button_TYforHosting.Name = "Button_TYforHosting";
            this.Button_TYforHosting.Size = new System.Drawing.Size(112, 24);
            this.Button_TYforHosting.TabIndex = 12;
            this.Button_TYforHosting.Text = "TY for Hosting";
            //
            //Button_Register
            //
            this.Button_Register.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button_Register.Location = new System.Drawing.Point(0, 136);
            this.Button_Register.Name = "Button_Register";
            this.Button_Register.Size = new System.Drawing.Size(144, 24);
            this.Button_Register.TabIndex = 10;
            this.Button_Register.Text = "Register";
            //
            //Reel1
            //
            this.Reel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Reel1.Location = new System.Drawing.Point(8, 8);
            this.Reel1.Name = "Reel1";
            this.Reel1.Size = new System.Drawing.Size(36, 36);
            this.Reel1.TabIndex = 30;
            this.Reel1.TabStop = false;
            //
            //Reel2
            //
            this.Reel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Reel2.Location = new System.Drawing.Point(64, 8);
            this.Reel2.Name = "Reel2";
            this.Reel2.Size = new System.Drawing.Size(36, 36);
            this.Reel2.TabIndex = 30;
            this.Reel2.TabStop = false;
            //
            //Reel3
            //
            this.Reel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Reel3.Location = new System.Drawing.Point(120, 8);
            this.Reel3.Name = "Reel3";
            this.Reel3.Size = new System.Drawing.Size(36, 36);
            this.Reel3.TabIndex = 30;
            this.Reel3.TabStop = false;
            //
            //Label_Reel2
            //
            this.Label_Reel2.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label_Reel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label_Reel2.Location = new System.Drawing.Point(56, 88);
            this.Label_Reel2.Name = "Label_Reel2";
            this.Label_Reel2.Size = new System.Drawing.Size(56, 16);
            this.Label_Reel2.TabIndex = 5;
            this.Label_Reel2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label_Reel3
            //
            this.Label_Reel3.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label_Reel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label_Reel3.Location = new System.Drawing.Point(112, 88);
            this.Label_Reel3.Name = "Label_Reel3";
            this.Label_Reel3.Size = new System.Drawing.Size(56, 16);
            this.Label_Reel3.TabIndex = 5;
            this.Label_Reel3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label_Reel1
            //
            this.Label_Reel1.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label_Reel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label_Reel1.Location = new System.Drawing.Point(0, 88);
            this.Label_Reel1.Name = "Label_Reel1";
            this.Label_Reel1.Size = new System.Drawing.Size(56, 16);
            this.Label_Reel1.TabIndex = 5;
            this.Label_Reel1.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Button_SendHolds
            //
            this.Button_SendHolds.Enabled = false;
            this.Button_SendHolds.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button_SendHolds.Location = new System.Drawing.Point(88, 112);
            this.Button_SendHolds.Name = "Button_SendHolds";
            this.Button_SendHolds.Size = new System.Drawing.Size(104, 24);
            this.Button_SendHolds.TabIndex = 10;
            this.Button_SendHolds.Text = "Send Holds";
            //
            //ToolTip1
            //
            this.ToolTip1.AutoPopDelay = 5000;
            this.ToolTip1.InitialDelay = 50;
            this.ToolTip1.ReshowDelay = 100;
            this.ToolTip1.ShowAlways = true;
            //
            //Label13
            //
            this._Label13.Location = new System.Drawing.Point(189, 54);
            this._Label13.Name = "Label13";
            this._Label13.Size = new System.Drawing.Size(85, 16);
            this._Label13.TabIndex = 62;
            this._Label13.Text = "Royal Pair";
            this._Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label13, "A pair of J,Q,K or A");
            //
            //Label15
            //
            this._Label15.Location = new System.Drawing.Point(189, 90);
            this._Label15.Name = "Label15";
            this._Label15.Size = new System.Drawing.Size(85, 16);
            this._Label15.TabIndex = 66;
            this._Label15.Text = "Any Pair";
            this._Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label15, "Any 2 cards with the same value");
            //
            //Label16
            //
            this._Label16.Location = new System.Drawing.Point(9, 18);
            this._Label16.Name = "Label16";
            this._Label16.Size = new System.Drawing.Size(81, 18);
            this._Label16.TabIndex = 65;
            this._Label16.Text = "Five of a Kind";
            this._Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.ToolTip1.SetToolTip(this._Label16, "4 of a kind plus a Joker");
            //
            //PayOut1
            //
            this._PayOut1.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut1.Location = new System.Drawing.Point(9, 36);
            this._PayOut1.Name = "PayOut1";
            this._PayOut1.Size = new System.Drawing.Size(72, 16);
            this._PayOut1.TabIndex = 83;
            this._PayOut1.Text = "0";
            this._PayOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut1, "4 of a kind plus a Joker");
            //
            //PayOut2
            //
            this._PayOut2.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut2.Location = new System.Drawing.Point(9, 72);
            this._PayOut2.Name = "PayOut2";
            this._PayOut2.Size = new System.Drawing.Size(72, 16);
            this._PayOut2.TabIndex = 83;
            this._PayOut2.Text = "0";
            this._PayOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut2, "10,J,Q,K & A (all same suit)");
            //
            //PayOut3
            //
            this._PayOut3.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut3.Location = new System.Drawing.Point(9, 108);
            this._PayOut3.Name = "PayOut3";
            this._PayOut3.Size = new System.Drawing.Size(72, 16);
            this._PayOut3.TabIndex = 83;
            this._PayOut3.Text = "0";
            this._PayOut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut3, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) all in same suit");
            //
            //PayOut4
            //
            this._PayOut4.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut4.Location = new System.Drawing.Point(9, 144);
            this._PayOut4.Name = "PayOut4";
            this._PayOut4.Size = new System.Drawing.Size(72, 16);
            this._PayOut4.TabIndex = 83;
            this._PayOut4.Text = "0";
            this._PayOut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut4, "Four cards all of same value");
            //
            //PayOut5
            //
            this._PayOut5.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut5.Location = new System.Drawing.Point(108, 36);
            this._PayOut5.Name = "PayOut5";
            this._PayOut5.Size = new System.Drawing.Size(72, 16);
            this._PayOut5.TabIndex = 83;
            this._PayOut5.Text = "0";
            this._PayOut5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut5, "3 of a kind & 2 of a kind");
            //
            //PayOut6
            //
            this._PayOut6.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut6.Location = new System.Drawing.Point(108, 72);
            this._PayOut6.Name = "PayOut6";
            this._PayOut6.Size = new System.Drawing.Size(72, 16);
            this._PayOut6.TabIndex = 83;
            this._PayOut6.Text = "0";
            this._PayOut6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut6, "All cards are the same suit");
            //
            //PayOut7
            //
            this._PayOut7.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut7.Location = new System.Drawing.Point(108, 108);
            this._PayOut7.Name = "PayOut7";
            this._PayOut7.Size = new System.Drawing.Size(72, 16);
            this._PayOut7.TabIndex = 83;
            this._PayOut7.Text = "0";
            this._PayOut7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut7, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) Suit doesnt matter");
            //
            //PayOut8
            //
            this._PayOut8.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut8.Location = new System.Drawing.Point(108, 144);
            this._PayOut8.Name = "PayOut8";
            this._PayOut8.Size = new System.Drawing.Size(72, 16);
            this._PayOut8.TabIndex = 83;
            this._PayOut8.Text = "0";
            this._PayOut8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut8, "Three cards all of same value");
            //
            //PayOut9
            //
            this._PayOut9.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut9.Location = new System.Drawing.Point(198, 36);
            this._PayOut9.Name = "PayOut9";
            this._PayOut9.Size = new System.Drawing.Size(72, 16);
            this._PayOut9.TabIndex = 83;
            this._PayOut9.Text = "0";
            this._PayOut9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut9, "two lots of 2 cards that match");
            //
            //PayOut10
            //
            this._PayOut10.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut10.Location = new System.Drawing.Point(198, 72);
            this._PayOut10.Name = "PayOut10";
            this._PayOut10.Size = new System.Drawing.Size(72, 16);
            this._PayOut10.TabIndex = 83;
            this._PayOut10.Text = "0";
            this._PayOut10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut10, "A pair of J,Q,K or A");
            //
            //PayOut11
            //
            this._PayOut11.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut11.Location = new System.Drawing.Point(198, 108);
            this._PayOut11.Name = "PayOut11";
            this._PayOut11.Size = new System.Drawing.Size(72, 16);
            this._PayOut11.TabIndex = 83;
            this._PayOut11.Text = "0";
            this._PayOut11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut11, "Any 2 cards with the same value");
            //
            //Label6
            //
            this._Label6.Location = new System.Drawing.Point(9, 54);
            this._Label6.Name = "Label6";
            this._Label6.Size = new System.Drawing.Size(72, 16);
            this._Label6.TabIndex = 69;
            this._Label6.Text = "Royal Flush";
            this._Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label6, "10,J,Q,K & A (all same suit)");
            //
            //Label7
            //
            this._Label7.Location = new System.Drawing.Point(9, 90);
            this._Label7.Name = "Label7";
            this._Label7.Size = new System.Drawing.Size(81, 16);
            this._Label7.TabIndex = 68;
            this._Label7.Text = "Straight Flush";
            this._Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.ToolTip1.SetToolTip(this._Label7, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) all in same suit");
            //
            //Label8
            //
            this._Label8.Location = new System.Drawing.Point(9, 126);
            this._Label8.Name = "Label8";
            this._Label8.Size = new System.Drawing.Size(81, 16);
            this._Label8.TabIndex = 70;
            this._Label8.Text = "Four of a Kind";
            this._Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.ToolTip1.SetToolTip(this._Label8, "Four cards all of same value");
            //
            //Label10
            //
            this._Label10.Location = new System.Drawing.Point(99, 18);
            this._Label10.Name = "Label10";
            this._Label10.Size = new System.Drawing.Size(85, 16);
            this._Label10.TabIndex = 71;
            this._Label10.Text = "Full House";
            this._Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label10, "3 of a kind & 2 of a kind");
            //
            //Label11
            //
            this._Label11.Location = new System.Drawing.Point(99, 54);
            this._Label11.Name = "Label11";
            this._Label11.Size = new System.Drawing.Size(85, 16);
            this._Label11.TabIndex = 67;
            this._Label11.Text = "Flush";
            this._Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label11, "All cards are the same suit");
            //
            //Label9
            //
            this._Label9.Location = new System.Drawing.Point(99, 90);
            this._Label9.Name = "Label9";
            this._Label9.Size = new System.Drawing.Size(85, 16);
            this._Label9.TabIndex = 72;
            this._Label9.Text = "Straight";
            this._Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label9, "Run of 5 cards (eg 2,3,4,5,6 or 8,9,10,J,Q) Suit doesnt matter");
            //
            //Label14
            //
            this._Label14.Location = new System.Drawing.Point(99, 126);
            this._Label14.Name = "Label14";
            this._Label14.Size = new System.Drawing.Size(85, 16);
            this._Label14.TabIndex = 64;
            this._Label14.Text = "Three of a Kind";
            this._Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label14, "Three cards all of same value");
            //
            //Label12
            //
            this._Label12.Location = new System.Drawing.Point(189, 18);
            this._Label12.Name = "Label12";
            this._Label12.Size = new System.Drawing.Size(85, 16);
            this._Label12.TabIndex = 63;
            this._Label12.Text = "Two Pairs";
            this._Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label12, "two lots of 2 cards that match");
            //
            //Label_Activate
            //
            this._Label_Activate.Location = new System.Drawing.Point(198, 126);
            this._Label_Activate.Name = "Label_Activate";
            this._Label_Activate.Size = new System.Drawing.Size(72, 16);
            this._Label_Activate.TabIndex = 85;
            this._Label_Activate.Text = "Activation";
            this._Label_Activate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._Label_Activate, "Cost to play each round");
            //
            //PayOut12
            //
            this._PayOut12.BackColor = System.Drawing.Color.WhiteSmoke;
            this._PayOut12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this._PayOut12.Location = new System.Drawing.Point(198, 144);
            this._PayOut12.Name = "PayOut12";
            this._PayOut12.Size = new System.Drawing.Size(72, 16);
            this._PayOut12.TabIndex = 83;
            this._PayOut12.Text = "0";
            this._PayOut12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.ToolTip1.SetToolTip(this._PayOut12, "Cost to play each round");
            //
            //Button_FinalSpin
            //
            this.Button_FinalSpin.Enabled = false;
            this.Button_FinalSpin.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button_FinalSpin.Location = new System.Drawing.Point(192, 112);
            this.Button_FinalSpin.Name = "Button_FinalSpin";
            this.Button_FinalSpin.Size = new System.Drawing.Size(88, 24);
            this.Button_FinalSpin.TabIndex = 10;
            this.Button_FinalSpin.Text = "Finish";
            //
            //Label1
            //
            this.Label1.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label1.Location = new System.Drawing.Point(0, 48);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(56, 32);
            this.Label1.TabIndex = 5;
            this.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label2
            //
            this.Label2.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label2.Location = new System.Drawing.Point(56, 48);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(56, 32);
            this.Label2.TabIndex = 5;
            this.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label3
            //
            this.Label3.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label3.Location = new System.Drawing.Point(112, 48);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(56, 32);
            this.Label3.TabIndex = 5;
            this.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //TB_Points
            //
            this._TB_Points.BackColor = System.Drawing.Color.WhiteSmoke;
            this._TB_Points.Location = new System.Drawing.Point(144, 136);
            this._TB_Points.Name = "TB_Points";
            this._TB_Points.ReadOnly = true;
            this._TB_Points.Size = new System.Drawing.Size(136, 20);
            this._TB_Points.TabIndex = 11;
            this._TB_Points.Text = "0";
            this._TB_Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            //
            //PB_Blank
            //
            this._PB_Blank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PB_Blank.Location = new System.Drawing.Point(480, 16);
            this._PB_Blank.Name = "PB_Blank";
            this._PB_Blank.Size = new System.Drawing.Size(36, 36);
            this._PB_Blank.TabIndex = 30;
            this._PB_Blank.TabStop = false;
            //
            //GB_PayOuts
            //
            this._GB_PayOuts.Controls.Add(this._PayOut1);
            this._GB_PayOuts.Controls.Add(this._PayOut2);
            this._GB_PayOuts.Controls.Add(this._PayOut3);
            this._GB_PayOuts.Controls.Add(this._PayOut4);
            this._GB_PayOuts.Controls.Add(this._PayOut5);
            this._GB_PayOuts.Controls.Add(this._PayOut6);
            this._GB_PayOuts.Controls.Add(this._PayOut7);
            this._GB_PayOuts.Controls.Add(this._PayOut8);
            this._GB_PayOuts.Controls.Add(this._PayOut9);
            this._GB_PayOuts.Controls.Add(this._PayOut10);
            this._GB_PayOuts.Controls.Add(this._PayOut11);
            this._GB_PayOuts.Controls.Add(this._Label6);
            this._GB_PayOuts.Controls.Add(this._Label7);
            this._GB_PayOuts.Controls.Add(this._Label8);
            this._GB_PayOuts.Controls.Add(this._Label10);
            this._GB_PayOuts.Controls.Add(this._Label11);
            this._GB_PayOuts.Controls.Add(this._Label16);
            this._GB_PayOuts.Controls.Add(this._Label9);
            this._GB_PayOuts.Controls.Add(this._Label14);
            this._GB_PayOuts.Controls.Add(this._Label12);
            this._GB_PayOuts.Controls.Add(this._Label13);
            this._GB_PayOuts.Controls.Add(this._Label15);
            this._GB_PayOuts.Controls.Add(this._Label_Activate);
            this._GB_PayOuts.Controls.Add(this._PayOut12);
            this._GB_PayOuts.Location = new System.Drawing.Point(0, 192);
            this._GB_PayOuts.Name = "GB_PayOuts";
            this._GB_PayOuts.Size = new System.Drawing.Size(280, 168);
            this._GB_PayOuts.TabIndex = 34;
            this._GB_PayOuts.TabStop = false;
            this._GB_PayOuts.Text = "PayOuts";
            //
            //GB_SmallSize
            //
            this._GB_SmallSize.Location = new System.Drawing.Point(88, 40);
            this._GB_SmallSize.Name = "GB_SmallSize";
            this._GB_SmallSize.Size = new System.Drawing.Size(286, 238);
            this._GB_SmallSize.TabIndex = 35;
            this._GB_SmallSize.TabStop = false;
            this._GB_SmallSize.Text = "GB Small Size";
            //
            //GB_LargeSize
            //
            this._GB_LargeSize.Controls.Add(this._GB_SmallSize);
            this._GB_LargeSize.Location = new System.Drawing.Point(344, 64);
            this._GB_LargeSize.Name = "GB_LargeSize";
            this._GB_LargeSize.Size = new System.Drawing.Size(286, 408);
            this._GB_LargeSize.TabIndex = 35;
            this._GB_LargeSize.TabStop = false;
            this._GB_LargeSize.Text = "GB Larg Size";
            //
            //MainMenu1
            //
            this._MainMenu1.MenuItems.AddRange(new System.Windows.Forms.MenuItem[] {this._MenuItem1, this._MenuItem5});
            //
            //MenuItem1
            //
            this._MenuItem1.Index = 0;
            this._MenuItem1.MenuItems.AddRange(new System.Windows.Forms.MenuItem[] {this.MI_ReSet, this._MenuItem4, this.MI_Exit});
            this._MenuItem1.Text = "File";
            //
            //MI_ReSet
            //
            this.MI_ReSet.Index = 0;
            this.MI_ReSet.Text = "Reset";
            //
            //MenuItem4
            //
            this._MenuItem4.Index = 1;
            this._MenuItem4.Text = "-";
            //
            //MI_Exit
            //
            this.MI_Exit.Index = 2;
            this.MI_Exit.Text = "Exit";
            //
            //MenuItem5
            //
            this._MenuItem5.Index = 1;
            this._MenuItem5.MenuItems.AddRange(new System.Windows.Forms.MenuItem[] {this.MI_ViewPayouts, this.MI_AlwaysOnTop});
            this._MenuItem5.Text = "View";
            //
            //MI_ViewPayouts
            //
            this.MI_ViewPayouts.Index = 0;
            this.MI_ViewPayouts.Text = "Show Payouts";
            //
            //MI_AlwaysOnTop
            //
            this.MI_AlwaysOnTop.Index = 1;
            this.MI_AlwaysOnTop.Text = "Always On Top";
            //
            //PictureBox1
            //
            this._PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox1.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox1.Image")));
            this._PictureBox1.Location = new System.Drawing.Point(528, 16);
            this._PictureBox1.Name = "PictureBox1";
            this._PictureBox1.Size = new System.Drawing.Size(36, 36);
            this._PictureBox1.TabIndex = 30;
            this._PictureBox1.TabStop = false;
            //
            //PictureBox00
            //
            this._PictureBox00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox00.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox00.Image")));
            this._PictureBox00.Location = new System.Drawing.Point(528, 16);
            this._PictureBox00.Name = "PictureBox00";
            this._PictureBox00.Size = new System.Drawing.Size(36, 36);
            this._PictureBox00.TabIndex = 30;
            this._PictureBox00.TabStop = false;
            //
            //PictureBox13
            //
            this._PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox13.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox13.Image")));
            this._PictureBox13.Location = new System.Drawing.Point(528, 16);
            this._PictureBox13.Name = "PictureBox13";
            this._PictureBox13.Size = new System.Drawing.Size(36, 36);
            this._PictureBox13.TabIndex = 30;
            this._PictureBox13.TabStop = false;
            //
            //PictureBox3
            //
            this._PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox3.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox3.Image")));
            this._PictureBox3.Location = new System.Drawing.Point(528, 16);
            this._PictureBox3.Name = "PictureBox3";
            this._PictureBox3.Size = new System.Drawing.Size(36, 36);
            this._PictureBox3.TabIndex = 30;
            this._PictureBox3.TabStop = false;
            //
            //PictureBox4
            //
            this._PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox4.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox4.Image")));
            this._PictureBox4.Location = new System.Drawing.Point(528, 16);
            this._PictureBox4.Name = "PictureBox4";
            this._PictureBox4.Size = new System.Drawing.Size(36, 36);
            this._PictureBox4.TabIndex = 30;
            this._PictureBox4.TabStop = false;
            //
            //PictureBox5
            //
            this._PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox5.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox5.Image")));
            this._PictureBox5.Location = new System.Drawing.Point(528, 16);
            this._PictureBox5.Name = "PictureBox5";
            this._PictureBox5.Size = new System.Drawing.Size(36, 36);
            this._PictureBox5.TabIndex = 30;
            this._PictureBox5.TabStop = false;
            //
            //PictureBox6
            //
            this._PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox6.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox6.Image")));
            this._PictureBox6.Location = new System.Drawing.Point(528, 16);
            this._PictureBox6.Name = "PictureBox6";
            this._PictureBox6.Size = new System.Drawing.Size(36, 36);
            this._PictureBox6.TabIndex = 30;
            this._PictureBox6.TabStop = false;
            //
            //PictureBox7
            //
            this._PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox7.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox7.Image")));
            this._PictureBox7.Location = new System.Drawing.Point(528, 16);
            this._PictureBox7.Name = "PictureBox7";
            this._PictureBox7.Size = new System.Drawing.Size(36, 36);
            this._PictureBox7.TabIndex = 30;
            this._PictureBox7.TabStop = false;
            //
            //PictureBox8
            //
            this._PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox8.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox8.Image")));
            this._PictureBox8.Location = new System.Drawing.Point(528, 16);
            this._PictureBox8.Name = "PictureBox8";
            this._PictureBox8.Size = new System.Drawing.Size(36, 36);
            this._PictureBox8.TabIndex = 30;
            this._PictureBox8.TabStop = false;
            //
            //PictureBox9
            //
            this._PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox9.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox9.Image")));
            this._PictureBox9.Location = new System.Drawing.Point(528, 16);
            this._PictureBox9.Name = "PictureBox9";
            this._PictureBox9.Size = new System.Drawing.Size(36, 36);
            this._PictureBox9.TabIndex = 30;
            this._PictureBox9.TabStop = false;
            //
            //PictureBox10
            //
            this._PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox10.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox10.Image")));
            this._PictureBox10.Location = new System.Drawing.Point(528, 16);
            this._PictureBox10.Name = "PictureBox10";
            this._PictureBox10.Size = new System.Drawing.Size(36, 36);
            this._PictureBox10.TabIndex = 30;
            this._PictureBox10.TabStop = false;
            //
            //PictureBox11
            //
            this._PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox11.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox11.Image")));
            this._PictureBox11.Location = new System.Drawing.Point(528, 16);
            this._PictureBox11.Name = "PictureBox11";
            this._PictureBox11.Size = new System.Drawing.Size(36, 36);
            this._PictureBox11.TabIndex = 30;
            this._PictureBox11.TabStop = false;
            //
            //PictureBox12
            //
            this._PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox12.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox12.Image")));
            this._PictureBox12.Location = new System.Drawing.Point(528, 16);
            this._PictureBox12.Name = "PictureBox12";
            this._PictureBox12.Size = new System.Drawing.Size(36, 36);
            this._PictureBox12.TabIndex = 30;
            this._PictureBox12.TabStop = false;
            //
            //PictureBox2
            //
            this._PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox2.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox2.Image")));
            this._PictureBox2.Location = new System.Drawing.Point(528, 16);
            this._PictureBox2.Name = "PictureBox2";
            this._PictureBox2.Size = new System.Drawing.Size(36, 36);
            this._PictureBox2.TabIndex = 30;
            this._PictureBox2.TabStop = false;
            //
            //PictureBox14
            //
            this._PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox14.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox14.Image")));
            this._PictureBox14.Location = new System.Drawing.Point(528, 16);
            this._PictureBox14.Name = "PictureBox14";
            this._PictureBox14.Size = new System.Drawing.Size(36, 36);
            this._PictureBox14.TabIndex = 30;
            this._PictureBox14.TabStop = false;
            //
            //PictureBox15
            //
            this._PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox15.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox15.Image")));
            this._PictureBox15.Location = new System.Drawing.Point(528, 16);
            this._PictureBox15.Name = "PictureBox15";
            this._PictureBox15.Size = new System.Drawing.Size(36, 36);
            this._PictureBox15.TabIndex = 30;
            this._PictureBox15.TabStop = false;
            //
            //PictureBox16
            //
            this._PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox16.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox16.Image")));
            this._PictureBox16.Location = new System.Drawing.Point(528, 16);
            this._PictureBox16.Name = "PictureBox16";
            this._PictureBox16.Size = new System.Drawing.Size(36, 36);
            this._PictureBox16.TabIndex = 30;
            this._PictureBox16.TabStop = false;
            //
            //PictureBox17
            //
            this._PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox17.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox17.Image")));
            this._PictureBox17.Location = new System.Drawing.Point(528, 16);
            this._PictureBox17.Name = "PictureBox17";
            this._PictureBox17.Size = new System.Drawing.Size(36, 36);
            this._PictureBox17.TabIndex = 30;
            this._PictureBox17.TabStop = false;
            //
            //PictureBox18
            //
            this._PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox18.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox18.Image")));
            this._PictureBox18.Location = new System.Drawing.Point(528, 16);
            this._PictureBox18.Name = "PictureBox18";
            this._PictureBox18.Size = new System.Drawing.Size(36, 36);
            this._PictureBox18.TabIndex = 30;
            this._PictureBox18.TabStop = false;
            //
            //PictureBox19
            //
            this._PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox19.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox19.Image")));
            this._PictureBox19.Location = new System.Drawing.Point(528, 16);
            this._PictureBox19.Name = "PictureBox19";
            this._PictureBox19.Size = new System.Drawing.Size(36, 36);
            this._PictureBox19.TabIndex = 30;
            this._PictureBox19.TabStop = false;
            //
            //PictureBox20
            //
            this._PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox20.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox20.Image")));
            this._PictureBox20.Location = new System.Drawing.Point(528, 16);
            this._PictureBox20.Name = "PictureBox20";
            this._PictureBox20.Size = new System.Drawing.Size(36, 36);
            this._PictureBox20.TabIndex = 30;
            this._PictureBox20.TabStop = false;
            //
            //PictureBox21
            //
            this._PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox21.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox21.Image")));
            this._PictureBox21.Location = new System.Drawing.Point(528, 16);
            this._PictureBox21.Name = "PictureBox21";
            this._PictureBox21.Size = new System.Drawing.Size(36, 36);
            this._PictureBox21.TabIndex = 30;
            this._PictureBox21.TabStop = false;
            //
            //PictureBox22
            //
            this._PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox22.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox22.Image")));
            this._PictureBox22.Location = new System.Drawing.Point(528, 16);
            this._PictureBox22.Name = "PictureBox22";
            this._PictureBox22.Size = new System.Drawing.Size(36, 36);
            this._PictureBox22.TabIndex = 30;
            this._PictureBox22.TabStop = false;
            //
            //PictureBox23
            //
            this._PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox23.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox23.Image")));
            this._PictureBox23.Location = new System.Drawing.Point(528, 16);
            this._PictureBox23.Name = "PictureBox23";
            this._PictureBox23.Size = new System.Drawing.Size(36, 36);
            this._PictureBox23.TabIndex = 30;
            this._PictureBox23.TabStop = false;
            //
            //PictureBox24
            //
            this._PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox24.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox24.Image")));
            this._PictureBox24.Location = new System.Drawing.Point(528, 16);
            this._PictureBox24.Name = "PictureBox24";
            this._PictureBox24.Size = new System.Drawing.Size(36, 36);
            this._PictureBox24.TabIndex = 30;
            this._PictureBox24.TabStop = false;
            //
            //PictureBox25
            //
            this._PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox25.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox25.Image")));
            this._PictureBox25.Location = new System.Drawing.Point(528, 16);
            this._PictureBox25.Name = "PictureBox25";
            this._PictureBox25.Size = new System.Drawing.Size(36, 36);
            this._PictureBox25.TabIndex = 30;
            this._PictureBox25.TabStop = false;
            //
            //PictureBox26
            //
            this._PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox26.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox26.Image")));
            this._PictureBox26.Location = new System.Drawing.Point(528, 16);
            this._PictureBox26.Name = "PictureBox26";
            this._PictureBox26.Size = new System.Drawing.Size(36, 36);
            this._PictureBox26.TabIndex = 30;
            this._PictureBox26.TabStop = false;
            //
            //PictureBox27
            //
            this._PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox27.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox27.Image")));
            this._PictureBox27.Location = new System.Drawing.Point(528, 16);
            this._PictureBox27.Name = "PictureBox27";
            this._PictureBox27.Size = new System.Drawing.Size(36, 36);
            this._PictureBox27.TabIndex = 30;
            this._PictureBox27.TabStop = false;
            //
            //PictureBox28
            //
            this._PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox28.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox28.Image")));
            this._PictureBox28.Location = new System.Drawing.Point(528, 16);
            this._PictureBox28.Name = "PictureBox28";
            this._PictureBox28.Size = new System.Drawing.Size(36, 36);
            this._PictureBox28.TabIndex = 30;
            this._PictureBox28.TabStop = false;
            //
            //PictureBox29
            //
            this._PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox29.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox29.Image")));
            this._PictureBox29.Location = new System.Drawing.Point(528, 16);
            this._PictureBox29.Name = "PictureBox29";
            this._PictureBox29.Size = new System.Drawing.Size(36, 36);
            this._PictureBox29.TabIndex = 30;
            this._PictureBox29.TabStop = false;
            //
            //PictureBox30
            //
            this._PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox30.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox30.Image")));
            this._PictureBox30.Location = new System.Drawing.Point(528, 16);
            this._PictureBox30.Name = "PictureBox30";
            this._PictureBox30.Size = new System.Drawing.Size(36, 36);
            this._PictureBox30.TabIndex = 30;
            this._PictureBox30.TabStop = false;
            //
            //PictureBox31
            //
            this._PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox31.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox31.Image")));
            this._PictureBox31.Location = new System.Drawing.Point(528, 16);
            this._PictureBox31.Name = "PictureBox31";
            this._PictureBox31.Size = new System.Drawing.Size(36, 36);
            this._PictureBox31.TabIndex = 30;
            this._PictureBox31.TabStop = false;
            //
            //PictureBox32
            //
            this._PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox32.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox32.Image")));
            this._PictureBox32.Location = new System.Drawing.Point(528, 16);
            this._PictureBox32.Name = "PictureBox32";
            this._PictureBox32.Size = new System.Drawing.Size(36, 36);
            this._PictureBox32.TabIndex = 30;
            this._PictureBox32.TabStop = false;
            //
            //PictureBox33
            //
            this._PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox33.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox33.Image")));
            this._PictureBox33.Location = new System.Drawing.Point(528, 16);
            this._PictureBox33.Name = "PictureBox33";
            this._PictureBox33.Size = new System.Drawing.Size(36, 36);
            this._PictureBox33.TabIndex = 30;
            this._PictureBox33.TabStop = false;
            //
            //PictureBox34
            //
            this._PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox34.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox34.Image")));
            this._PictureBox34.Location = new System.Drawing.Point(528, 16);
            this._PictureBox34.Name = "PictureBox34";
            this._PictureBox34.Size = new System.Drawing.Size(36, 36);
            this._PictureBox34.TabIndex = 30;
            this._PictureBox34.TabStop = false;
            //
            //PictureBox35
            //
            this._PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox35.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox35.Image")));
            this._PictureBox35.Location = new System.Drawing.Point(528, 16);
            this._PictureBox35.Name = "PictureBox35";
            this._PictureBox35.Size = new System.Drawing.Size(36, 36);
            this._PictureBox35.TabIndex = 30;
            this._PictureBox35.TabStop = false;
            //
            //PictureBox36
            //
            this._PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox36.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox36.Image")));
            this._PictureBox36.Location = new System.Drawing.Point(528, 16);
            this._PictureBox36.Name = "PictureBox36";
            this._PictureBox36.Size = new System.Drawing.Size(36, 36);
            this._PictureBox36.TabIndex = 30;
            this._PictureBox36.TabStop = false;
            //
            //PictureBox37
            //
            this._PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox37.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox37.Image")));
            this._PictureBox37.Location = new System.Drawing.Point(528, 16);
            this._PictureBox37.Name = "PictureBox37";
            this._PictureBox37.Size = new System.Drawing.Size(36, 36);
            this._PictureBox37.TabIndex = 30;
            this._PictureBox37.TabStop = false;
            //
            //PictureBox38
            //
            this._PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox38.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox38.Image")));
            this._PictureBox38.Location = new System.Drawing.Point(528, 16);
            this._PictureBox38.Name = "PictureBox38";
            this._PictureBox38.Size = new System.Drawing.Size(36, 36);
            this._PictureBox38.TabIndex = 30;
            this._PictureBox38.TabStop = false;
            //
            //PictureBox39
            //
            this._PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox39.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox39.Image")));
            this._PictureBox39.Location = new System.Drawing.Point(528, 16);
            this._PictureBox39.Name = "PictureBox39";
            this._PictureBox39.Size = new System.Drawing.Size(36, 36);
            this._PictureBox39.TabIndex = 30;
            this._PictureBox39.TabStop = false;
            //
            //PictureBox40
            //
            this._PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox40.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox40.Image")));
            this._PictureBox40.Location = new System.Drawing.Point(528, 16);
            this._PictureBox40.Name = "PictureBox40";
            this._PictureBox40.Size = new System.Drawing.Size(36, 36);
            this._PictureBox40.TabIndex = 30;
            this._PictureBox40.TabStop = false;
            //
            //PictureBox41
            //
            this._PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox41.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox41.Image")));
            this._PictureBox41.Location = new System.Drawing.Point(528, 16);
            this._PictureBox41.Name = "PictureBox41";
            this._PictureBox41.Size = new System.Drawing.Size(36, 36);
            this._PictureBox41.TabIndex = 30;
            this._PictureBox41.TabStop = false;
            //
            //PictureBox42
            //
            this._PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox42.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox42.Image")));
            this._PictureBox42.Location = new System.Drawing.Point(528, 16);
            this._PictureBox42.Name = "PictureBox42";
            this._PictureBox42.Size = new System.Drawing.Size(36, 36);
            this._PictureBox42.TabIndex = 30;
            this._PictureBox42.TabStop = false;
            //
            //PictureBox43
            //
            this._PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox43.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox43.Image")));
            this._PictureBox43.Location = new System.Drawing.Point(528, 16);
            this._PictureBox43.Name = "PictureBox43";
            this._PictureBox43.Size = new System.Drawing.Size(36, 36);
            this._PictureBox43.TabIndex = 30;
            this._PictureBox43.TabStop = false;
            //
            //PictureBox44
            //
            this._PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox44.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox44.Image")));
            this._PictureBox44.Location = new System.Drawing.Point(528, 16);
            this._PictureBox44.Name = "PictureBox44";
            this._PictureBox44.Size = new System.Drawing.Size(36, 36);
            this._PictureBox44.TabIndex = 30;
            this._PictureBox44.TabStop = false;
            //
            //PictureBox45
            //
            this._PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox45.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox45.Image")));
            this._PictureBox45.Location = new System.Drawing.Point(528, 16);
            this._PictureBox45.Name = "PictureBox45";
            this._PictureBox45.Size = new System.Drawing.Size(36, 36);
            this._PictureBox45.TabIndex = 30;
            this._PictureBox45.TabStop = false;
            //
            //PictureBox46
            //
            this._PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox46.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox46.Image")));
            this._PictureBox46.Location = new System.Drawing.Point(528, 16);
            this._PictureBox46.Name = "PictureBox46";
            this._PictureBox46.Size = new System.Drawing.Size(36, 36);
            this._PictureBox46.TabIndex = 30;
            this._PictureBox46.TabStop = false;
            //
            //PictureBox47
            //
            this._PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox47.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox47.Image")));
            this._PictureBox47.Location = new System.Drawing.Point(528, 16);
            this._PictureBox47.Name = "PictureBox47";
            this._PictureBox47.Size = new System.Drawing.Size(36, 36);
            this._PictureBox47.TabIndex = 30;
            this._PictureBox47.TabStop = false;
            //
            //PictureBox48
            //
            this._PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox48.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox48.Image")));
            this._PictureBox48.Location = new System.Drawing.Point(528, 16);
            this._PictureBox48.Name = "PictureBox48";
            this._PictureBox48.Size = new System.Drawing.Size(36, 36);
            this._PictureBox48.TabIndex = 30;
            this._PictureBox48.TabStop = false;
            //
            //PictureBox49
            //
            this._PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox49.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox49.Image")));
            this._PictureBox49.Location = new System.Drawing.Point(528, 16);
            this._PictureBox49.Name = "PictureBox49";
            this._PictureBox49.Size = new System.Drawing.Size(36, 36);
            this._PictureBox49.TabIndex = 30;
            this._PictureBox49.TabStop = false;
            //
            //PictureBox50
            //
            this._PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox50.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox50.Image")));
            this._PictureBox50.Location = new System.Drawing.Point(528, 16);
            this._PictureBox50.Name = "PictureBox50";
            this._PictureBox50.Size = new System.Drawing.Size(36, 36);
            this._PictureBox50.TabIndex = 30;
            this._PictureBox50.TabStop = false;
            //
            //PictureBox51
            //
            this._PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox51.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox51.Image")));
            this._PictureBox51.Location = new System.Drawing.Point(528, 16);
            this._PictureBox51.Name = "PictureBox51";
            this._PictureBox51.Size = new System.Drawing.Size(36, 36);
            this._PictureBox51.TabIndex = 30;
            this._PictureBox51.TabStop = false;
            //
            //PictureBox52
            //
            this._PictureBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this._PictureBox52.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox52.Image")));
            this._PictureBox52.Location = new System.Drawing.Point(528, 16);
            this._PictureBox52.Name = "PictureBox52";
            this._PictureBox52.Size = new System.Drawing.Size(36, 36);
            this._PictureBox52.TabIndex = 30;
            this._PictureBox52.TabStop = false;
            //
            //Reel4
            //
            this.Reel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Reel4.Location = new System.Drawing.Point(176, 8);
            this.Reel4.Name = "Reel4";
            this.Reel4.Size = new System.Drawing.Size(36, 36);
            this.Reel4.TabIndex = 30;
            this.Reel4.TabStop = false;
            //
            //Label_Reel4
            //
            this.Label_Reel4.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label_Reel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label_Reel4.Location = new System.Drawing.Point(168, 88);
            this.Label_Reel4.Name = "Label_Reel4";
            this.Label_Reel4.Size = new System.Drawing.Size(56, 16);
            this.Label_Reel4.TabIndex = 5;
            this.Label_Reel4.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label4
            //
            this.Label4.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label4.Location = new System.Drawing.Point(168, 48);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(56, 32);
            this.Label4.TabIndex = 5;
            this.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Reel5
            //
            this.Reel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Reel5.Location = new System.Drawing.Point(232, 8);
            this.Reel5.Name = "Reel5";
            this.Reel5.Size = new System.Drawing.Size(36, 36);
            this.Reel5.TabIndex = 30;
            this.Reel5.TabStop = false;
            //
            //Label_Reel5
            //
            this.Label_Reel5.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label_Reel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label_Reel5.Location = new System.Drawing.Point(224, 88);
            this.Label_Reel5.Name = "Label_Reel5";
            this.Label_Reel5.Size = new System.Drawing.Size(56, 16);
            this.Label_Reel5.TabIndex = 5;
            this.Label_Reel5.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Label5
            //
            this.Label5.BackColor = System.Drawing.Color.WhiteSmoke;
            this.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label5.Location = new System.Drawing.Point(224, 48);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(56, 32);
            this.Label5.TabIndex = 5;
            this.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            //
            //Form1
            //
            this.AutoScaleBaseSize = new System.Drawing.Size(6, 13);
            this.ClientSize = new System.Drawing.Size(690, 395);
            this.Controls.Add(this._PictureBox00);
            this.Controls.Add(this._GB_LargeSize);
            this.Controls.Add(this._GB_PayOuts);
            this.Controls.Add(this.RTB_Temp);
            this.Controls.Add(this.Button_WTG);
            this.Controls.Add(this.Button_StartSpin);
            this.Controls.Add(this.Button_GoodLuck);
            this.Controls.Add(this.Button_TYforHosting);
            this.Controls.Add(this.Button_SendHolds);
            this.Controls.Add(this.Button_FinalSpin);
            this.Controls.Add(this.Reel3);
            this.Controls.Add(this.Label_Reel2);
            this.Controls.Add(this.Label_Reel3);
            this.Controls.Add(this.Label_Reel1);
            this.Controls.Add(this.Reel1);
            this.Controls.Add(this.Reel2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this._TB_Points);
            this.Controls.Add(this._PB_Blank);
            this.Controls.Add(this._PictureBox1);
            this.Controls.Add(this._PictureBox13);
            this.Controls.Add(this._PictureBox3);
            this.Controls.Add(this._PictureBox4);
            this.Controls.Add(this._PictureBox5);
            this.Controls.Add(this._PictureBox6);
            this.Controls.Add(this._PictureBox7);
            this.Controls.Add(this._PictureBox8);
            this.Controls.Add(this._PictureBox9);
            this.Controls.Add(this._PictureBox10);
            this.Controls.Add(this._PictureBox11);
            this.Controls.Add(this._PictureBox12);
            this.Controls.Add(this._PictureBox2);
            this.Controls.Add(this._PictureBox14);
            this.Controls.Add(this._PictureBox15);
            this.Controls.Add(this._PictureBox16);
            this.Controls.Add(this._PictureBox17);
            this.Controls.Add(this._PictureBox18);
            this.Controls.Add(this._PictureBox19);
            this.Controls.Add(this._PictureBox20);
            this.Controls.Add(this._PictureBox21);
            this.Controls.Add(this._PictureBox22);
            this.Controls.Add(this._PictureBox23);
            this.Controls.Add(this._PictureBox24);
            this.Controls.Add(this._PictureBox25);
            this.Controls.Add(this._PictureBox26);
            this.Controls.Add(this._PictureBox27);
            this.Controls.Add(this._PictureBox28);
            this.Controls.Add(this._PictureBox29);
            this.Controls.Add(this._PictureBox30);
            this.Controls.Add(this._PictureBox31);
            this.Controls.Add(this._PictureBox32);
            this.Controls.Add(this._PictureBox33);
            this.Controls.Add(this._PictureBox34);
            this.Controls.Add(this._PictureBox35);
            this.Controls.Add(this._PictureBox36);
            this.Controls.Add(this._PictureBox37);
            this.Controls.Add(this._PictureBox38);
            this.Controls.Add(this._PictureBox39);
            this.Controls.Add(this._PictureBox40);
            this.Controls.Add(this._PictureBox41);
            this.Controls.Add(this._PictureBox42);
            this.Controls.Add(this._PictureBox43);
            this.Controls.Add(this._PictureBox44);
            this.Controls.Add(this._PictureBox45);
            this.Controls.Add(this._PictureBox46);
            this.Controls.Add(this._PictureBox47);
            this.Controls.Add(this._PictureBox48);
            this.Controls.Add(this._PictureBox49);
            this.Controls.Add(this._PictureBox50);
            this.Controls.Add(this._PictureBox51);
            this.Controls.Add(this._PictureBox52);
            this.Controls.Add(this.Reel4);
            this.Controls.Add(this.Label_Reel4);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Reel5);
            this.Controls.Add(this.Label_Reel5);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this.Button_Register);
            this.Controls.Add(this.TB_HostName);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.Menu = this._MainMenu1;
            this.Name = "Form1";
            this.Text = "PokerSlots Card by Fenbedex";
            this._GB_PayOuts.ResumeLayout(false);
            this._GB_LargeSize.ResumeLayout(false);
            this.ResumeLayout(false);
            ;
        }
    }
}
