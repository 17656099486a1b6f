/*
 * Defines the application's main window: its labels, picture boxes, buttons, text boxes, group
 * boxes and menu items, the properties through which those controls are assigned, the native
 * functions it declares, and the program's entry point. Main creates one Form1 and runs it. The
 * constructor hooks the form's Load and Closed events, sizes the SpinIcons and Payouts arrays, and
 * then calls InitializeComponent. Each event-wiring property setter moves a Click handler from the
 * old control to the new one. Dispose releases the components container before the base form.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace PokerSlotsCardBRILEVIO
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Backing fields for the window's controls. Where a same-named property exists, only its
        /// setter attaches the Click handler, so writing one of these fields directly stores the
        /// control without connecting any event.
        /// </summary>
        private Label _Label15;

        private Label _Label14;

        private Label _Label13;

        private Label _Label12;

        private Label _Label11;

        private Label _Label10;

        private Label _Label9;

        private Label _Label8;

        private Label _Label7;

        private Label _Label6;

        private RichTextBox _RTB_Temp;

        private Label _Label5;

        private Label _Label_Reel5;

        private PictureBox _Reel5;

        private Label _Label4;

        private Label _Label_Reel4;

        private PictureBox _Reel4;

        private Label _Label_Activate;

        private PictureBox _PictureBox52;

        private PictureBox _PictureBox51;

        private PictureBox _PictureBox50;

        private PictureBox _PictureBox49;

        private PictureBox _PictureBox48;

        private PictureBox _PictureBox47;

        private PictureBox _PictureBox46;

        private PictureBox _PictureBox45;

        private PictureBox _PictureBox44;

        private PictureBox _PictureBox43;

        private PictureBox _PictureBox42;

        private PictureBox _PictureBox41;

        private PictureBox _PictureBox40;

        private PictureBox _PictureBox39;

        private PictureBox _PictureBox38;

        private PictureBox _PictureBox37;

        private PictureBox _PictureBox36;

        private PictureBox _PictureBox35;

        private PictureBox _PictureBox34;

        private PictureBox _PictureBox33;

        private PictureBox _PictureBox32;

        private TextBox _TB_HostName;

        private PictureBox _PictureBox31;

        private Button _Button_WTG;

        private Button _Button_GoodLuck;

        private Button _Button_TYforHosting;

        private Button _Button_Register;

        private ToolTip _ToolTip1;

        private Button _Button_StartSpin;

        private PictureBox _PictureBox30;

        private Button _Button_FinalSpin;

        private Button _Button_SendHolds;

        private PictureBox _Reel1;

        private PictureBox _Reel2;

        private PictureBox _Reel3;

        private Label _Label_Reel2;

        private Label _Label_Reel3;

        private Label _Label_Reel1;

        private Label _Label1;

        private Label _Label2;

        private Label _Label3;

        private TextBox _TB_Points;

        private PictureBox _PictureBox29;

        private PictureBox _PB_Blank;

        private GroupBox _GB_PayOuts;

        /// <summary>
        /// Twelve payout labels are declared, numbered 1 through 12, while the Payouts array is
        /// created with 13 slots, indices 0 through 12.
        /// </summary>
        private Label _PayOut1;

        private Label _PayOut2;

        private Label _PayOut3;

        private Label _PayOut4;

        private Label _PayOut5;

        private Label _PayOut6;

        private Label _PayOut7;

        private Label _PayOut8;

        private Label _PayOut9;

        private Label _PayOut12;

        private PictureBox _PictureBox28;

        private Label _PayOut10;

        private Label _PayOut11;

        private GroupBox _GB_SmallSize;

        private GroupBox _GB_LargeSize;

        /// <summary>
        /// MainMenu and MenuItem are the classic Windows Forms menu classes; the four MI_
        /// properties below attach Click handlers to some of these items.
        /// </summary>
        private MainMenu _MainMenu1;

        private MenuItem _MenuItem1;

        private MenuItem _MenuItem4;

        private MenuItem _MenuItem5;

        private MenuItem _MI_ViewPayouts;

        private MenuItem _MI_AlwaysOnTop;

        private MenuItem _MI_ReSet;

        private MenuItem _MI_Exit;

        private PictureBox _PictureBox27;

        private PictureBox _PictureBox1;

        /// <summary>
        /// With this field numbered 00 and the others numbered 1 through 52, there are 53
        /// PictureBox fields, the same count as the 53 slots in SpinIcons.
        /// </summary>
        private PictureBox _PictureBox00;

        private PictureBox _PictureBox13;

        private PictureBox _PictureBox3;

        private PictureBox _PictureBox4;

        private PictureBox _PictureBox5;

        private PictureBox _PictureBox6;

        private PictureBox _PictureBox7;

        private PictureBox _PictureBox8;

        private PictureBox _PictureBox9;

        private Label _Label16;

        private PictureBox _PictureBox10;

        private PictureBox _PictureBox26;

        private PictureBox _PictureBox11;

        private PictureBox _PictureBox12;

        private PictureBox _PictureBox2;

        private PictureBox _PictureBox14;

        private PictureBox _PictureBox15;

        private PictureBox _PictureBox16;

        private PictureBox _PictureBox17;

        private PictureBox _PictureBox18;

        private PictureBox _PictureBox19;

        private PictureBox _PictureBox20;

        private PictureBox _PictureBox21;

        private PictureBox _PictureBox22;

        private PictureBox _PictureBox25;

        private PictureBox _PictureBox23;

        private PictureBox _PictureBox24;

        /// <summary>
        /// Container disposed in Dispose(bool); it stays null unless something assigns it, and that
        /// case is checked there.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// Wraps _RTB_Temp with no event wiring: the setter only stores the new reference, under
        /// the same instance lock the other setters use.
        /// </summary>
        internal virtual RichTextBox RTB_Temp
        {
            get
            {
                return this._RTB_Temp;
            }

            // Synchronized on an instance member locks on the form object for the whole call, so
            // two threads assigning these properties on the same form run one after the other.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._RTB_Temp != null)
                {
                }

                this._RTB_Temp = value;
                if (this._RTB_Temp != null)
                {
                }
            }
        }
        /// <summary>
        /// Plain wrapper like RTB_Temp: no event is attached to the host-name text box here.
        /// </summary>
        internal virtual TextBox TB_HostName
        {
            get
            {
                return this._TB_HostName;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._TB_HostName != null)
                {
                }

                this._TB_HostName = value;
                if (this._TB_HostName != null)
                {
                }
            }
        }
        /// <summary>
        /// Event-wiring property: replacing the button moves the Button_WTG_Click subscription from
        /// the old control to the new one, so exactly one control raises it.
        /// </summary>
        internal virtual Button Button_WTG
        {
            get
            {
                return this._Button_WTG;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Unhooking before the field is overwritten keeps the previous button from still
                // calling Button_WTG_Click after it is replaced. Removal finds the earlier
                // subscription because two EventHandler delegates compare equal when their target
                // and method match, even though a new delegate object is built here.
                if (this._Button_WTG != null)
                {
                    this._Button_WTG.Click -= new EventHandler(this.Button_WTG_Click);
                }

                this._Button_WTG = value;
                // A null value is allowed: the field is cleared and nothing is attached, so
                // setting null detaches the handler from the old button.
                if (this._Button_WTG != null)
                {
                    this._Button_WTG.Click += new EventHandler(this.Button_WTG_Click);
                }
            }
        }
        /// <summary>
        /// Same detach-then-attach order as Button_WTG, for Button_GoodLuck_Click. Assigning the
        /// same button twice still leaves one subscription, because the first step removes it
        /// before it is added again.
        /// </summary>
        internal virtual Button Button_GoodLuck
        {
            get
            {
                return this._Button_GoodLuck;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_GoodLuck != null)
                {
                    this._Button_GoodLuck.Click -= new EventHandler(this.Button_GoodLuck_Click);
                }

                this._Button_GoodLuck = value;
                if (this._Button_GoodLuck != null)
                {
                    this._Button_GoodLuck.Click += new EventHandler(this.Button_GoodLuck_Click);
                }
            }
        }
        /// <summary>
        /// Routes clicks of this button to Button_TYforHosting_Click, using the same swap order.
        /// </summary>
        internal virtual Button Button_TYforHosting
        {
            get
            {
                return this._Button_TYforHosting;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_TYforHosting != null)
                {
                    this._Button_TYforHosting.Click -= new EventHandler(this.Button_TYforHosting_Click);
                }

                this._Button_TYforHosting = value;
                if (this._Button_TYforHosting != null)
                {
                    this._Button_TYforHosting.Click += new EventHandler(this.Button_TYforHosting_Click);
                }
            }
        }
        /// <summary>
        /// Routes clicks of the register button to Button_Register_Click; a null assignment leaves
        /// no button raising it.
        /// </summary>
        internal virtual Button Button_Register
        {
            get
            {
                return this._Button_Register;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_Register != null)
                {
                    this._Button_Register.Click -= new EventHandler(this.Button_Register_Click);
                }

                this._Button_Register = value;
                if (this._Button_Register != null)
                {
                    this._Button_Register.Click += new EventHandler(this.Button_Register_Click);
                }
            }
        }
        /// <summary>
        /// Plain wrapper for the tooltip component; no events are attached.
        /// </summary>
        internal virtual ToolTip ToolTip1
        {
            get
            {
                return this._ToolTip1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._ToolTip1 != null)
                {
                }

                this._ToolTip1 = value;
                if (this._ToolTip1 != null)
                {
                }
            }
        }
        /// <summary>
        /// Routes clicks of the start-spin button to Button_StartSpin_Click.
        /// </summary>
        internal virtual Button Button_StartSpin
        {
            get
            {
                return this._Button_StartSpin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_StartSpin != null)
                {
                    this._Button_StartSpin.Click -= new EventHandler(this.Button_StartSpin_Click);
                }

                this._Button_StartSpin = value;
                if (this._Button_StartSpin != null)
                {
                    this._Button_StartSpin.Click += new EventHandler(this.Button_StartSpin_Click);
                }
            }
        }
        /// <summary>
        /// Routes clicks of the final-spin button to Button_FinalSpin_Click.
        /// </summary>
        internal virtual Button Button_FinalSpin
        {
            get
            {
                return this._Button_FinalSpin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_FinalSpin != null)
                {
                    this._Button_FinalSpin.Click -= new EventHandler(this.Button_FinalSpin_Click);
                }

                this._Button_FinalSpin = value;
                if (this._Button_FinalSpin != null)
                {
                    this._Button_FinalSpin.Click += new EventHandler(this.Button_FinalSpin_Click);
                }
            }
        }
        /// <summary>
        /// Routes clicks of the send-holds button to Button_SendHolds_Click.
        /// </summary>
        internal virtual Button Button_SendHolds
        {
            get
            {
                return this._Button_SendHolds;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button_SendHolds != null)
                {
                    this._Button_SendHolds.Click -= new EventHandler(this.Button_SendHolds_Click);
                }

                this._Button_SendHolds = value;
                if (this._Button_SendHolds != null)
                {
                    this._Button_SendHolds.Click += new EventHandler(this.Button_SendHolds_Click);
                }
            }
        }
        /// <summary>
        /// Reel picture boxes take part in the same Click wiring as the buttons: a mouse click on
        /// the image of Reel1 raises Reel1_Click.
        /// </summary>
        internal virtual PictureBox Reel1
        {
            get
            {
                return this._Reel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Reel1 != null)
                {
                    this._Reel1.Click -= new EventHandler(this.Reel1_Click);
                }

                this._Reel1 = value;
                if (this._Reel1 != null)
                {
                    this._Reel1.Click += new EventHandler(this.Reel1_Click);
                }
            }
        }
        /// <summary>
        /// Reel2 clicks go to Reel2_Click.
        /// </summary>
        internal virtual PictureBox Reel2
        {
            get
            {
                return this._Reel2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Reel2 != null)
                {
                    this._Reel2.Click -= new EventHandler(this.Reel2_Click);
                }

                this._Reel2 = value;
                if (this._Reel2 != null)
                {
                    this._Reel2.Click += new EventHandler(this.Reel2_Click);
                }
            }
        }
        /// <summary>
        /// Reel3 clicks go to Reel3_Click.
        /// </summary>
        internal virtual PictureBox Reel3
        {
            get
            {
                return this._Reel3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Reel3 != null)
                {
                    this._Reel3.Click -= new EventHandler(this.Reel3_Click);
                }

                this._Reel3 = value;
                if (this._Reel3 != null)
                {
                    this._Reel3.Click += new EventHandler(this.Reel3_Click);
                }
            }
        }
        /// <summary>
        /// Each reel also has a caption label with its own handler, so clicking Label_Reel2 calls
        /// Label_Reel2_Click rather than Reel2_Click.
        /// </summary>
        internal virtual Label Label_Reel2
        {
            get
            {
                return this._Label_Reel2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label_Reel2 != null)
                {
                    this._Label_Reel2.Click -= new EventHandler(this.Label_Reel2_Click);
                }

                this._Label_Reel2 = value;
                if (this._Label_Reel2 != null)
                {
                    this._Label_Reel2.Click += new EventHandler(this.Label_Reel2_Click);
                }
            }
        }
        /// <summary>
        /// Label_Reel3 clicks go to Label_Reel3_Click.
        /// </summary>
        internal virtual Label Label_Reel3
        {
            get
            {
                return this._Label_Reel3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label_Reel3 != null)
                {
                    this._Label_Reel3.Click -= new EventHandler(this.Label_Reel3_Click);
                }

                this._Label_Reel3 = value;
                if (this._Label_Reel3 != null)
                {
                    this._Label_Reel3.Click += new EventHandler(this.Label_Reel3_Click);
                }
            }
        }
        /// <summary>
        /// Label_Reel1 clicks go to Label_Reel1_Click.
        /// </summary>
        internal virtual Label Label_Reel1
        {
            get
            {
                return this._Label_Reel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label_Reel1 != null)
                {
                    this._Label_Reel1.Click -= new EventHandler(this.Label_Reel1_Click);
                }

                this._Label_Reel1 = value;
                if (this._Label_Reel1 != null)
                {
                    this._Label_Reel1.Click += new EventHandler(this.Label_Reel1_Click);
                }
            }
        }
        /// <summary>
        /// Reel4 clicks go to Reel4_Click.
        /// </summary>
        internal virtual PictureBox Reel4
        {
            get
            {
                return this._Reel4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Reel4 != null)
                {
                    this._Reel4.Click -= new EventHandler(this.Reel4_Click);
                }

                this._Reel4 = value;
                if (this._Reel4 != null)
                {
                    this._Reel4.Click += new EventHandler(this.Reel4_Click);
                }
            }
        }
        /// <summary>
        /// Reel5 clicks go to Reel5_Click.
        /// </summary>
        internal virtual PictureBox Reel5
        {
            get
            {
                return this._Reel5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Reel5 != null)
                {
                    this._Reel5.Click -= new EventHandler(this.Reel5_Click);
                }

                this._Reel5 = value;
                if (this._Reel5 != null)
                {
                    this._Reel5.Click += new EventHandler(this.Reel5_Click);
                }
            }
        }
        /// <summary>
        /// Label_Reel4 clicks go to Label_Reel4_Click.
        /// </summary>
        internal virtual Label Label_Reel4
        {
            get
            {
                return this._Label_Reel4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label_Reel4 != null)
                {
                    this._Label_Reel4.Click -= new EventHandler(this.Label_Reel4_Click);
                }

                this._Label_Reel4 = value;
                if (this._Label_Reel4 != null)
                {
                    this._Label_Reel4.Click += new EventHandler(this.Label_Reel4_Click);
                }
            }
        }
        /// <summary>
        /// Label_Reel5 clicks go to Label_Reel5_Click.
        /// </summary>
        internal virtual Label Label_Reel5
        {
            get
            {
                return this._Label_Reel5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label_Reel5 != null)
                {
                    this._Label_Reel5.Click -= new EventHandler(this.Label_Reel5_Click);
                }

                this._Label_Reel5 = value;
                if (this._Label_Reel5 != null)
                {
                    this._Label_Reel5.Click += new EventHandler(this.Label_Reel5_Click);
                }
            }
        }
        /// <summary>
        /// Label1 through Label5 are the only numbered labels wrapped with Click wiring. Label6
        /// through Label16 have backing fields only, so no handler is attached to them here.
        /// </summary>
        internal virtual Label Label1
        {
            get
            {
                return this._Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label1 != null)
                {
                    this._Label1.Click -= new EventHandler(this.Label1_Click);
                }

                this._Label1 = value;
                if (this._Label1 != null)
                {
                    this._Label1.Click += new EventHandler(this.Label1_Click);
                }
            }
        }
        /// <summary>
        /// Label2 clicks go to Label2_Click.
        /// </summary>
        internal virtual Label Label2
        {
            get
            {
                return this._Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label2 != null)
                {
                    this._Label2.Click -= new EventHandler(this.Label2_Click);
                }

                this._Label2 = value;
                if (this._Label2 != null)
                {
                    this._Label2.Click += new EventHandler(this.Label2_Click);
                }
            }
        }
        /// <summary>
        /// Label3 clicks go to Label3_Click.
        /// </summary>
        internal virtual Label Label3
        {
            get
            {
                return this._Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label3 != null)
                {
                    this._Label3.Click -= new EventHandler(this.Label3_Click);
                }

                this._Label3 = value;
                if (this._Label3 != null)
                {
                    this._Label3.Click += new EventHandler(this.Label3_Click);
                }
            }
        }
        /// <summary>
        /// Label4 clicks go to Label4_Click.
        /// </summary>
        internal virtual Label Label4
        {
            get
            {
                return this._Label4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label4 != null)
                {
                    this._Label4.Click -= new EventHandler(this.Label4_Click);
                }

                this._Label4 = value;
                if (this._Label4 != null)
                {
                    this._Label4.Click += new EventHandler(this.Label4_Click);
                }
            }
        }
        /// <summary>
        /// Label5 clicks go to Label5_Click.
        /// </summary>
        internal virtual Label Label5
        {
            get
            {
                return this._Label5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Label5 != null)
                {
                    this._Label5.Click -= new EventHandler(this.Label5_Click);
                }

                this._Label5 = value;
                if (this._Label5 != null)
                {
                    this._Label5.Click += new EventHandler(this.Label5_Click);
                }
            }
        }
        /// <summary>
        /// MenuItem.Click is raised when the item is chosen with the mouse and also through its
        /// shortcut or access key, so MI_ViewPayouts_Click covers every way of choosing the item.
        /// </summary>
        internal virtual MenuItem MI_ViewPayouts
        {
            get
            {
                return this._MI_ViewPayouts;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._MI_ViewPayouts != null)
                {
                    this._MI_ViewPayouts.Click -= new EventHandler(this.MI_ViewPayouts_Click);
                }

                this._MI_ViewPayouts = value;
                if (this._MI_ViewPayouts != null)
                {
                    this._MI_ViewPayouts.Click += new EventHandler(this.MI_ViewPayouts_Click);
                }
            }
        }
        /// <summary>
        /// MI_AlwaysOnTop clicks go to MI_AlwaysOnTop_Click.
        /// </summary>
        internal virtual MenuItem MI_AlwaysOnTop
        {
            get
            {
                return this._MI_AlwaysOnTop;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._MI_AlwaysOnTop != null)
                {
                    this._MI_AlwaysOnTop.Click -= new EventHandler(this.MI_AlwaysOnTop_Click);
                }

                this._MI_AlwaysOnTop = value;
                if (this._MI_AlwaysOnTop != null)
                {
                    this._MI_AlwaysOnTop.Click += new EventHandler(this.MI_AlwaysOnTop_Click);
                }
            }
        }
        /// <summary>
        /// MI_ReSet clicks go to MI_ReSet_Click.
        /// </summary>
        internal virtual MenuItem MI_ReSet
        {
            get
            {
                return this._MI_ReSet;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._MI_ReSet != null)
                {
                    this._MI_ReSet.Click -= new EventHandler(this.MI_ReSet_Click);
                }

                this._MI_ReSet = value;
                if (this._MI_ReSet != null)
                {
                    this._MI_ReSet.Click += new EventHandler(this.MI_ReSet_Click);
                }
            }
        }
        /// <summary>
        /// MI_Exit clicks go to MI_Exit_Click; the same detach-then-attach order applies.
        /// </summary>
        internal virtual MenuItem MI_Exit
        {
            get
            {
                return this._MI_Exit;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._MI_Exit != null)
                {
                    this._MI_Exit.Click -= new EventHandler(this.MI_Exit_Click);
                }

                this._MI_Exit = value;
                if (this._MI_Exit != null)
                {
                    this._MI_Exit.Click += new EventHandler(this.MI_Exit_Click);
                }
            }
        }

        /// <summary>
        /// Allocated in the constructor with 53 slots, indices 0 through 52; the elements stay null
        /// until something stores controls in them.
        /// </summary>
        private PictureBox[] SpinIcons;

        /// <summary>
        /// Allocated in the constructor with 13 slots, indices 0 through 12; the elements stay null
        /// until something fills them.
        /// </summary>
        private Label[] Payouts;

        /// <summary>
        /// A bool field is already false by default, and the constructor sets it to false
        /// explicitly before InitializeComponent.
        /// </summary>
        private bool FirstSpin;

        /// <summary>
        /// Each of the six DateTime fields holds DateTime.MinValue until it is assigned, so a
        /// comparison or subtraction made before then works from that minimum value.
        /// </summary>
        private DateTime Time1;
        private DateTime Time2;
        private DateTime Time3;
        private DateTime Time4;
        private DateTime Time5;
        private DateTime Time6;

        /// <summary>
        /// All nine imports share these settings. Ansi passes strings as single-byte text.
        /// ExactSpelling looks up only the given entry-point name, with no "A"-suffixed variant.
        /// SetLastError saves the native error code so Marshal.GetLastWin32Error can read it after
        /// the call. VBByRefStr on a ref string lets the native side rewrite the text, and that
        /// text replaces the caller's string afterwards, so callers must pass a variable, not a
        /// literal.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiStart([MarshalAs(UnmanagedType.VBByRefStr)] ref string AppName);

        /// <summary>
        /// Unlike the other functions that return a result, this one returns a plain int rather
        /// than a bool, so its result is not reduced to true or false.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern int DapiStop();

        /// <summary>
        /// Takes no arguments. A bool return is marshalled by default as a 4-byte Win32 BOOL, where
        /// any nonzero value becomes true.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiIsVZThere();

        /// <summary>
        /// Has the only string return: the marshaller copies the returned Ansi text into a new
        /// managed string. The Buffer argument is also passed by reference and can be changed by
        /// the call.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern string DapiGetText([MarshalAs(UnmanagedType.VBByRefStr)] ref string Buffer, int length, int Timeout);

        /// <summary>
        /// The text goes by reference with VBByRefStr, so after the call txt holds whatever the
        /// native side left in it, not necessarily what was passed.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiSpeak([MarshalAs(UnmanagedType.VBByRefStr)] ref string txt, int Timeout);

        /// <summary>
        /// Same signature shape as DapiSpeak: one rewritable string plus an int timeout, with a
        /// bool result.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiThink([MarshalAs(UnmanagedType.VBByRefStr)] ref string txt, int Timeout);

        /// <summary>
        /// Passes two strings by reference, and either can come back changed.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiESP([MarshalAs(UnmanagedType.VBByRefStr)] ref string Avatar, [MarshalAs(UnmanagedType.VBByRefStr)] ref string txt, int Timeout);

        /// <summary>
        /// ButtonNumber is a 16-bit short, so an int argument needs a cast, and values outside
        /// -32768 to 32767 cannot be passed.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiPressButton(short ButtonNumber);

        /// <summary>
        /// Takes the same 16-bit button number as DapiPressButton and returns a BOOL marshalled to
        /// bool.
        /// </summary>
        [DllImport("vzdapi.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
        private static extern bool DapiIsButtonActive(short ButtonNumber);

        /// <summary>
        /// Windows Forms requires a single-threaded apartment on the UI thread for features such as
        /// the clipboard, drag and drop and common dialogs.
        /// </summary>
        [STAThread]
        public static void Main()
        {
            // Run shows the form and keeps pumping messages on this thread until that form closes,
            // so Main returns only after the window is gone.
            Application.Run(new Form1());
        }

        /// <summary>
        /// Sets up the form in a fixed order: event hooks, then arrays, then the flag, and only
        /// then InitializeComponent.
        /// </summary>
        public Form1()
        {
            // Hooking Load here makes Form1_Load run when the window is first shown, after the
            // constructor has finished. Closed fires once the window has closed.
            this.Load += new EventHandler(this.Form1_Load);
            this.Closed += new EventHandler(this.Form1_Closed);
            // The arrays are created before InitializeComponent, so they already exist, with null
            // elements, while the controls are being built and assigned.
            this.SpinIcons = new PictureBox[53];
            this.Payouts = new Label[13];
            this.FirstSpin = false;
            // Builds and assigns the controls. Because this runs last, anything it triggers can
            // already use the arrays and flag set above.
            this.InitializeComponent();
        }

        /// <summary>
        /// Standard Windows Forms disposal: disposing is true when Dispose() is called in code and
        /// false when the finalizer runs.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // Managed components are released only on the disposing path. During finalization
            // other managed objects may already have been collected.
            if (disposing)
            {
                if (this.components != null)
                    this.components.Dispose();
            }

            // Base disposal still runs on both paths, so the window handle and child controls are
            // released even when components is null.
            base.Dispose(disposing);
        }
    }
}
