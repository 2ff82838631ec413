/*
 * Shows and drives a USB I/O card through the TCUSB48IO wrapper from one Windows Forms window,
 * with 32 inputs that each have a counter, and 16 outputs. Open! opens the card using the
 * serial-number box, and timer1 then polls the input word and the 32 counters into the E buttons
 * and count boxes. Each S button flips one bit of the 16-bit shadow word D_output, writes the
 * whole word to the card and swaps its own colour, Green for off and Lime for on. Closing the
 * window calls the wrapper's close, and every card call passes 1 as its first argument.
 */
namespace DemoTCUSB48IO
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;
    using TCUSB48IO = Test_TCUSB48IO.TCUSB48IOx64;

    public partial class Form1 : Form
    {
        /// <summary>
        /// Btn_S1 to Btn_S16 each have a click handler that toggles one output; the Btn_E buttons
        /// get no handler and only show an input's state through BackColor.
        /// </summary>
        private Button Btn_S16;
        private Label label26;
        private Button Btn_S15;
        private Button Btn_E1;
        private Button Btn_S14;
        /// <summary>
        /// Txt_E1 to Txt_E32 show the counter of the input with the same number. Their Name, like
        /// the E buttons', has no leading zero even where the Text shows one (E01), and timer1_Tick
        /// finds them by that Name.
        /// </summary>
        private TextBox Txt_E32;
        private Button Btn_S13;
        private Button Btn_E17;
        private Button Btn_S12;
        private Label label27;
        private Button Btn_S11;
        private Button Btn_E2;
        private Button Btn_S10;
        private TextBox Txt_E31;
        private Button Btn_S9;
        private Button Btn_E3;
        private Button Btn_S8;
        private Label label28;
        private Button Btn_S7;
        private Button Btn_E4;
        private Button Btn_S6;
        private TextBox Txt_E30;
        private Button Btn_S5;
        private Button Btn_E5;
        private Button Btn_S4;
        private Label label29;
        private Button Btn_S3;
        private Button Btn_E6;
        private Button Btn_S2;
        private TextBox Txt_E29;
        private Button Btn_S1;
        private Button Btn_E7;
        private Label label30;
        private Button Btn_E8;
        private TextBox Txt_E28;
        private Button Btn_E9;
        private Label label31;
        private Button Btn_E10;
        private TextBox Txt_E27;
        private Button Btn_E11;
        private Label label32;
        private Button Btn_E12;
        private TextBox Txt_E26;
        private Button Btn_E13;
        private Label label33;
        private Button Btn_E14;
        private TextBox Txt_E25;
        private Button Btn_E32;
        private Label label18;
        private Button Btn_E15;
        private TextBox Txt_E24;
        private Button Btn_E31;
        private Label label19;
        private Button Btn_E16;
        private TextBox Txt_E23;
        private Button Btn_E30;
        private Label label20;
        private Button Btn_E18;
        private TextBox Txt_E22;
        private Button Btn_E29;
        private Label label21;
        private Button Btn_E19;
        private TextBox Txt_E21;
        private Button Btn_E28;
        private Label label22;
        private Button Btn_E20;
        private TextBox Txt_E20;
        private Button Btn_E27;
        private Label label23;
        private Button Btn_E21;
        private TextBox Txt_E19;
        private Button Btn_E26;
        private Label label24;
        private Button Btn_E22;
        private TextBox Txt_E18;
        private Button Btn_E25;
        private Label label25;
        private Button Btn_E23;
        private TextBox Txt_E17;
        private Button Btn_E24;
        private Label label10;
        private Label label2;
        private TextBox Txt_E16;
        private TextBox Txt_E1;
        private Label label11;
        private TextBox Txt_E2;
        private TextBox Txt_E15;
        private Label label3;
        private Label label12;
        private TextBox Txt_E3;
        private TextBox Txt_E14;
        private Label label4;
        private Label label13;
        private TextBox Txt_E4;
        private TextBox Txt_E13;
        private Label label5;
        private Label label14;
        private TextBox Txt_E5;
        private TextBox Txt_E12;
        private Label label6;
        private Label label15;
        private TextBox Txt_E6;
        private TextBox Txt_E11;
        private Label label7;
        private Label label16;
        private TextBox Txt_E7;
        private TextBox Txt_E10;
        /// <summary>
        /// Parent of every E and S control. timer1_Tick looks controls up by name only in this
        /// collection, so moving a Txt_E or Btn_E control elsewhere makes the lookup return null
        /// and the tick throw.
        /// </summary>
        private GroupBox groupBox1;
        private Label label8;
        private Label label17;
        private TextBox Txt_E8;
        private TextBox Txt_E9;
        private Label label9;
        private Label label1;
        /// <summary>
        /// Built on components, so Dispose releases it. InitializeComponent enables it without
        /// setting Interval, so it ticks at the Windows Forms default of 100 ms once the message
        /// loop runs, including before Open! is pressed.
        /// </summary>
        private Timer timer1;
        /// <summary>
        /// Takes the serial number typed for Open! and, after a successful open, shows the number
        /// the wrapper returned.
        /// </summary>
        private TextBox Txt_serie;
        /// <summary>
        /// Disabled after a successful open, so a successful open cannot be repeated from this
        /// window.
        /// </summary>
        private Button buttonOpen;
        private IContainer components;
        /// <summary>
        /// Shadow of the 16 outputs, with Sn at bit n-1 (S1 = 0x0001, S16 = 0x8000). The card only
        /// ever receives this whole word, so each S handler must update it before calling Output;
        /// ushort holds exactly those 16 bits.
        /// </summary>
        private ushort D_output;

        public Form1()
        {
            this.InitializeComponent();
        }

        /// <summary>
        /// components holds timer1, so disposing it stops the polling; the card itself is closed in
        /// Form1_FormClosing, not here.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Layout worked from the hex sizes: S buttons are 45 px squares at a 66 px pitch (x 0x17 =
        /// 23, 0x59 = 89) in rows y 253 and 319. E buttons are 35 px squares at a 35 px pitch in
        /// rows y 20 and 55. Count boxes sit in four rows 39 px apart (109, 148, 187, 226), with
        /// each label 16 px above its box. The Click wiring here is the only link from the S
        /// buttons to their handlers.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new Container();
            this.Btn_S16 = new Button();
            this.label26 = new Label();
            this.Btn_S15 = new Button();
            this.Btn_E1 = new Button();
            this.Btn_S14 = new Button();
            this.Txt_E32 = new TextBox();
            this.Btn_S13 = new Button();
            this.Btn_E17 = new Button();
            this.Btn_S12 = new Button();
            this.label27 = new Label();
            this.Btn_S11 = new Button();
            this.Btn_E2 = new Button();
            this.Btn_S10 = new Button();
            this.Txt_E31 = new TextBox();
            this.Btn_S9 = new Button();
            this.Btn_E3 = new Button();
            this.Btn_S8 = new Button();
            this.label28 = new Label();
            this.Btn_S7 = new Button();
            this.Btn_E4 = new Button();
            this.Btn_S6 = new Button();
            this.Txt_E30 = new TextBox();
            this.Btn_S5 = new Button();
            this.Btn_E5 = new Button();
            this.Btn_S4 = new Button();
            this.label29 = new Label();
            this.Btn_S3 = new Button();
            this.Btn_E6 = new Button();
            this.Btn_S2 = new Button();
            this.Txt_E29 = new TextBox();
            this.Btn_S1 = new Button();
            this.Btn_E7 = new Button();
            this.label30 = new Label();
            this.Btn_E8 = new Button();
            this.Txt_E28 = new TextBox();
            this.Btn_E9 = new Button();
            this.label31 = new Label();
            this.Btn_E10 = new Button();
            this.Txt_E27 = new TextBox();
            this.Btn_E11 = new Button();
            this.label32 = new Label();
            this.Btn_E12 = new Button();
            this.Txt_E26 = new TextBox();
            this.Btn_E13 = new Button();
            this.label33 = new Label();
            this.Btn_E14 = new Button();
            this.Txt_E25 = new TextBox();
            this.Btn_E32 = new Button();
            this.label18 = new Label();
            this.Btn_E15 = new Button();
            this.Txt_E24 = new TextBox();
            this.Btn_E31 = new Button();
            this.label19 = new Label();
            this.Btn_E16 = new Button();
            this.Txt_E23 = new TextBox();
            this.Btn_E30 = new Button();
            this.label20 = new Label();
            this.Btn_E18 = new Button();
            this.Txt_E22 = new TextBox();
            this.Btn_E29 = new Button();
            this.label21 = new Label();
            this.Btn_E19 = new Button();
            this.Txt_E21 = new TextBox();
            this.Btn_E28 = new Button();
            this.label22 = new Label();
            this.Btn_E20 = new Button();
            this.Txt_E20 = new TextBox();
            this.Btn_E27 = new Button();
            this.label23 = new Label();
            this.Btn_E21 = new Button();
            this.Txt_E19 = new TextBox();
            this.Btn_E26 = new Button();
            this.label24 = new Label();
            this.Btn_E22 = new Button();
            this.Txt_E18 = new TextBox();
            this.Btn_E25 = new Button();
            this.label25 = new Label();
            this.Btn_E23 = new Button();
            this.Txt_E17 = new TextBox();
            this.Btn_E24 = new Button();
            this.label10 = new Label();
            this.label2 = new Label();
            this.Txt_E16 = new TextBox();
            this.Txt_E1 = new TextBox();
            this.label11 = new Label();
            this.Txt_E2 = new TextBox();
            this.Txt_E15 = new TextBox();
            this.label3 = new Label();
            this.label12 = new Label();
            this.Txt_E3 = new TextBox();
            this.Txt_E14 = new TextBox();
            this.label4 = new Label();
            this.label13 = new Label();
            this.Txt_E4 = new TextBox();
            this.Txt_E13 = new TextBox();
            this.label5 = new Label();
            this.label14 = new Label();
            this.Txt_E5 = new TextBox();
            this.Txt_E12 = new TextBox();
            this.label6 = new Label();
            this.label15 = new Label();
            this.Txt_E6 = new TextBox();
            this.Txt_E11 = new TextBox();
            this.label7 = new Label();
            this.label16 = new Label();
            this.Txt_E7 = new TextBox();
            this.Txt_E10 = new TextBox();
            this.groupBox1 = new GroupBox();
            this.label8 = new Label();
            this.label17 = new Label();
            this.Txt_E8 = new TextBox();
            this.Txt_E9 = new TextBox();
            this.label9 = new Label();
            this.label1 = new Label();
            this.timer1 = new Timer(this.components);
            this.Txt_serie = new TextBox();
            this.buttonOpen = new Button();
            this.groupBox1.SuspendLayout();
            base.SuspendLayout();
            this.Btn_S16.Location = new Point(0x1e5, 0x13f);
            this.Btn_S16.Name = "Btn_S16";
            this.Btn_S16.Size = new Size(0x2d, 0x2d);
            this.Btn_S16.TabIndex = 0x42;
            this.Btn_S16.Text = "S16";
            this.Btn_S16.UseVisualStyleBackColor = true;
            this.Btn_S16.Click += new EventHandler(this.Btn_S16_Click);
            this.label26.AutoSize = true;
            this.label26.Location = new Point(0x1dd, 210);
            this.label26.Name = "label26";
            this.label26.Size = new Size(60, 13);
            this.label26.TabIndex = 0x63;
            this.label26.Text = "COUNT 32";
            this.Btn_S15.Location = new Point(0x1a3, 0x13f);
            this.Btn_S15.Name = "Btn_S15";
            this.Btn_S15.Size = new Size(0x2d, 0x2d);
            this.Btn_S15.TabIndex = 0x41;
            this.Btn_S15.Text = "S15";
            this.Btn_S15.UseVisualStyleBackColor = true;
            this.Btn_S15.Click += new EventHandler(this.Btn_S15_Click);
            this.Btn_E1.Location = new Point(5, 20);
            this.Btn_E1.Name = "Btn_E1";
            this.Btn_E1.Size = new Size(0x23, 0x23);
            this.Btn_E1.TabIndex = 5;
            this.Btn_E1.Text = "E01";
            this.Btn_E1.UseVisualStyleBackColor = true;
            this.Btn_S14.Location = new Point(0x161, 0x13f);
            this.Btn_S14.Name = "Btn_S14";
            this.Btn_S14.Size = new Size(0x2d, 0x2d);
            this.Btn_S14.TabIndex = 0x40;
            this.Btn_S14.Text = "S14";
            this.Btn_S14.UseVisualStyleBackColor = true;
            this.Btn_S14.Click += new EventHandler(this.Btn_S14_Click);
            this.Txt_E32.Location = new Point(480, 0xe2);
            this.Txt_E32.Name = "Txt_E32";
            this.Txt_E32.Size = new Size(0x39, 20);
            this.Txt_E32.TabIndex = 0x62;
            this.Btn_S13.Location = new Point(0x11f, 0x13f);
            this.Btn_S13.Name = "Btn_S13";
            this.Btn_S13.Size = new Size(0x2d, 0x2d);
            this.Btn_S13.TabIndex = 0x3f;
            this.Btn_S13.Text = "S13";
            this.Btn_S13.UseVisualStyleBackColor = true;
            this.Btn_S13.Click += new EventHandler(this.Btn_S13_Click);
            this.Btn_E17.Location = new Point(5, 0x37);
            this.Btn_E17.Name = "Btn_E17";
            this.Btn_E17.Size = new Size(0x23, 0x23);
            this.Btn_E17.TabIndex = 0x15;
            this.Btn_E17.Text = "E17";
            this.Btn_E17.UseVisualStyleBackColor = true;
            this.Btn_S12.Location = new Point(0xdd, 0x13f);
            this.Btn_S12.Name = "Btn_S12";
            this.Btn_S12.Size = new Size(0x2d, 0x2d);
            this.Btn_S12.TabIndex = 0x3e;
            this.Btn_S12.Text = "S12";
            this.Btn_S12.UseVisualStyleBackColor = true;
            this.Btn_S12.Click += new EventHandler(this.Btn_S12_Click);
            this.label27.AutoSize = true;
            this.label27.Location = new Point(0x19b, 210);
            this.label27.Name = "label27";
            this.label27.Size = new Size(60, 13);
            this.label27.TabIndex = 0x61;
            this.label27.Text = "COUNT 31";
            this.Btn_S11.Location = new Point(0x9b, 0x13f);
            this.Btn_S11.Name = "Btn_S11";
            this.Btn_S11.Size = new Size(0x2d, 0x2d);
            this.Btn_S11.TabIndex = 0x3d;
            this.Btn_S11.Text = "S11";
            this.Btn_S11.UseVisualStyleBackColor = true;
            this.Btn_S11.Click += new EventHandler(this.Btn_S11_Click);
            this.Btn_E2.Location = new Point(40, 20);
            this.Btn_E2.Name = "Btn_E2";
            this.Btn_E2.Size = new Size(0x23, 0x23);
            this.Btn_E2.TabIndex = 6;
            this.Btn_E2.Text = "E02";
            this.Btn_E2.UseVisualStyleBackColor = true;
            this.Btn_S10.Location = new Point(0x59, 0x13f);
            this.Btn_S10.Name = "Btn_S10";
            this.Btn_S10.Size = new Size(0x2d, 0x2d);
            this.Btn_S10.TabIndex = 60;
            this.Btn_S10.Text = "S10";
            this.Btn_S10.UseVisualStyleBackColor = true;
            this.Btn_S10.Click += new EventHandler(this.Btn_S10_Click);
            this.Txt_E31.Location = new Point(0x19e, 0xe2);
            this.Txt_E31.Name = "Txt_E31";
            this.Txt_E31.Size = new Size(0x39, 20);
            this.Txt_E31.TabIndex = 0x60;
            this.Btn_S9.Location = new Point(0x17, 0x13f);
            this.Btn_S9.Name = "Btn_S9";
            this.Btn_S9.Size = new Size(0x2d, 0x2d);
            this.Btn_S9.TabIndex = 0x3b;
            this.Btn_S9.Text = "S09";
            this.Btn_S9.UseVisualStyleBackColor = true;
            this.Btn_S9.Click += new EventHandler(this.Btn_S9_Click);
            this.Btn_E3.Location = new Point(0x4b, 20);
            this.Btn_E3.Name = "Btn_E3";
            this.Btn_E3.Size = new Size(0x23, 0x23);
            this.Btn_E3.TabIndex = 7;
            this.Btn_E3.Text = "E03";
            this.Btn_E3.UseVisualStyleBackColor = true;
            this.Btn_S8.Location = new Point(0x1e5, 0xfd);
            this.Btn_S8.Name = "Btn_S8";
            this.Btn_S8.Size = new Size(0x2d, 0x2d);
            this.Btn_S8.TabIndex = 0x3a;
            this.Btn_S8.Text = "S08";
            this.Btn_S8.UseVisualStyleBackColor = true;
            this.Btn_S8.Click += new EventHandler(this.Btn_S8_Click);
            this.label28.AutoSize = true;
            this.label28.Location = new Point(0x159, 210);
            this.label28.Name = "label28";
            this.label28.Size = new Size(60, 13);
            this.label28.TabIndex = 0x5f;
            this.label28.Text = "COUNT 30";
            this.Btn_S7.Location = new Point(0x1a3, 0xfd);
            this.Btn_S7.Name = "Btn_S7";
            this.Btn_S7.Size = new Size(0x2d, 0x2d);
            this.Btn_S7.TabIndex = 0x39;
            this.Btn_S7.Text = "S07";
            this.Btn_S7.UseVisualStyleBackColor = true;
            this.Btn_S7.Click += new EventHandler(this.Btn_S7_Click);
            this.Btn_E4.Location = new Point(0x6e, 20);
            this.Btn_E4.Name = "Btn_E4";
            this.Btn_E4.Size = new Size(0x23, 0x23);
            this.Btn_E4.TabIndex = 8;
            this.Btn_E4.Text = "E04";
            this.Btn_E4.UseVisualStyleBackColor = true;
            this.Btn_S6.Location = new Point(0x161, 0xfd);
            this.Btn_S6.Name = "Btn_S6";
            this.Btn_S6.Size = new Size(0x2d, 0x2d);
            this.Btn_S6.TabIndex = 0x38;
            this.Btn_S6.Text = "S06";
            this.Btn_S6.UseVisualStyleBackColor = true;
            this.Btn_S6.Click += new EventHandler(this.Btn_S6_Click);
            this.Txt_E30.Location = new Point(0x15c, 0xe2);
            this.Txt_E30.Name = "Txt_E30";
            this.Txt_E30.Size = new Size(0x39, 20);
            this.Txt_E30.TabIndex = 0x5e;
            this.Btn_S5.Location = new Point(0x11f, 0xfd);
            this.Btn_S5.Name = "Btn_S5";
            this.Btn_S5.Size = new Size(0x2d, 0x2d);
            this.Btn_S5.TabIndex = 0x37;
            this.Btn_S5.Text = "S05";
            this.Btn_S5.UseVisualStyleBackColor = true;
            this.Btn_S5.Click += new EventHandler(this.Btn_S5_Click);
            this.Btn_E5.Location = new Point(0x91, 20);
            this.Btn_E5.Name = "Btn_E5";
            this.Btn_E5.Size = new Size(0x23, 0x23);
            this.Btn_E5.TabIndex = 9;
            this.Btn_E5.Text = "E05";
            this.Btn_E5.UseVisualStyleBackColor = true;
            this.Btn_S4.Location = new Point(0xdd, 0xfd);
            this.Btn_S4.Name = "Btn_S4";
            this.Btn_S4.Size = new Size(0x2d, 0x2d);
            this.Btn_S4.TabIndex = 0x36;
            this.Btn_S4.Text = "S04";
            this.Btn_S4.UseVisualStyleBackColor = true;
            this.Btn_S4.Click += new EventHandler(this.Btn_S4_Click);
            this.label29.AutoSize = true;
            this.label29.Location = new Point(0x117, 210);
            this.label29.Name = "label29";
            this.label29.Size = new Size(60, 13);
            this.label29.TabIndex = 0x5d;
            this.label29.Text = "COUNT 29";
            this.Btn_S3.Location = new Point(0x9b, 0xfd);
            this.Btn_S3.Name = "Btn_S3";
            this.Btn_S3.Size = new Size(0x2d, 0x2d);
            this.Btn_S3.TabIndex = 0x35;
            this.Btn_S3.Text = "S03";
            this.Btn_S3.UseVisualStyleBackColor = true;
            this.Btn_S3.Click += new EventHandler(this.Btn_S3_Click);
            this.Btn_E6.Location = new Point(180, 20);
            this.Btn_E6.Name = "Btn_E6";
            this.Btn_E6.Size = new Size(0x23, 0x23);
            this.Btn_E6.TabIndex = 10;
            this.Btn_E6.Text = "E06";
            this.Btn_E6.UseVisualStyleBackColor = true;
            this.Btn_S2.Location = new Point(0x59, 0xfd);
            this.Btn_S2.Name = "Btn_S2";
            this.Btn_S2.Size = new Size(0x2d, 0x2d);
            this.Btn_S2.TabIndex = 0x34;
            this.Btn_S2.Text = "S02";
            this.Btn_S2.UseVisualStyleBackColor = true;
            this.Btn_S2.Click += new EventHandler(this.Btn_S2_Click);
            this.Txt_E29.Location = new Point(0x11a, 0xe2);
            this.Txt_E29.Name = "Txt_E29";
            this.Txt_E29.Size = new Size(0x39, 20);
            this.Txt_E29.TabIndex = 0x5c;
            this.Btn_S1.Location = new Point(0x17, 0xfd);
            this.Btn_S1.Name = "Btn_S1";
            this.Btn_S1.Size = new Size(0x2d, 0x2d);
            this.Btn_S1.TabIndex = 0x33;
            this.Btn_S1.Text = "S01";
            this.Btn_S1.UseVisualStyleBackColor = true;
            this.Btn_S1.Click += new EventHandler(this.Btn_S1_Click);
            this.Btn_E7.Location = new Point(0xd7, 20);
            this.Btn_E7.Name = "Btn_E7";
            this.Btn_E7.Size = new Size(0x23, 0x23);
            this.Btn_E7.TabIndex = 11;
            this.Btn_E7.Text = "E07";
            this.Btn_E7.UseVisualStyleBackColor = true;
            this.label30.AutoSize = true;
            this.label30.Location = new Point(0xd5, 210);
            this.label30.Name = "label30";
            this.label30.Size = new Size(60, 13);
            this.label30.TabIndex = 0x5b;
            this.label30.Text = "COUNT 28";
            this.Btn_E8.Location = new Point(250, 20);
            this.Btn_E8.Name = "Btn_E8";
            this.Btn_E8.Size = new Size(0x23, 0x23);
            this.Btn_E8.TabIndex = 12;
            this.Btn_E8.Text = "E08";
            this.Btn_E8.UseVisualStyleBackColor = true;
            this.Txt_E28.Location = new Point(0xd8, 0xe2);
            this.Txt_E28.Name = "Txt_E28";
            this.Txt_E28.Size = new Size(0x39, 20);
            this.Txt_E28.TabIndex = 90;
            this.Btn_E9.Location = new Point(0x11d, 20);
            this.Btn_E9.Name = "Btn_E9";
            this.Btn_E9.Size = new Size(0x23, 0x23);
            this.Btn_E9.TabIndex = 13;
            this.Btn_E9.Text = "E09";
            this.Btn_E9.UseVisualStyleBackColor = true;
            this.label31.AutoSize = true;
            this.label31.Location = new Point(0x93, 210);
            this.label31.Name = "label31";
            this.label31.Size = new Size(60, 13);
            this.label31.TabIndex = 0x59;
            this.label31.Text = "COUNT 27";
            this.Btn_E10.Location = new Point(320, 20);
            this.Btn_E10.Name = "Btn_E10";
            this.Btn_E10.Size = new Size(0x23, 0x23);
            this.Btn_E10.TabIndex = 14;
            this.Btn_E10.Text = "E10";
            this.Btn_E10.UseVisualStyleBackColor = true;
            this.Txt_E27.Location = new Point(150, 0xe2);
            this.Txt_E27.Name = "Txt_E27";
            this.Txt_E27.Size = new Size(0x39, 20);
            this.Txt_E27.TabIndex = 0x58;
            this.Btn_E11.Location = new Point(0x163, 20);
            this.Btn_E11.Name = "Btn_E11";
            this.Btn_E11.Size = new Size(0x23, 0x23);
            this.Btn_E11.TabIndex = 15;
            this.Btn_E11.Text = "E11";
            this.Btn_E11.UseVisualStyleBackColor = true;
            this.label32.AutoSize = true;
            this.label32.Location = new Point(0x51, 210);
            this.label32.Name = "label32";
            this.label32.Size = new Size(60, 13);
            this.label32.TabIndex = 0x57;
            this.label32.Text = "COUNT 26";
            this.Btn_E12.Location = new Point(390, 20);
            this.Btn_E12.Name = "Btn_E12";
            this.Btn_E12.Size = new Size(0x23, 0x23);
            this.Btn_E12.TabIndex = 0x10;
            this.Btn_E12.Text = "E12";
            this.Btn_E12.UseVisualStyleBackColor = true;
            this.Txt_E26.Location = new Point(0x54, 0xe2);
            this.Txt_E26.Name = "Txt_E26";
            this.Txt_E26.Size = new Size(0x39, 20);
            this.Txt_E26.TabIndex = 0x56;
            this.Btn_E13.Location = new Point(0x1a9, 20);
            this.Btn_E13.Name = "Btn_E13";
            this.Btn_E13.Size = new Size(0x23, 0x23);
            this.Btn_E13.TabIndex = 0x11;
            this.Btn_E13.Text = "E13";
            this.Btn_E13.UseVisualStyleBackColor = true;
            this.label33.AutoSize = true;
            this.label33.Location = new Point(15, 210);
            this.label33.Name = "label33";
            this.label33.Size = new Size(60, 13);
            this.label33.TabIndex = 0x55;
            this.label33.Text = "COUNT 25";
            this.Btn_E14.Location = new Point(460, 20);
            this.Btn_E14.Name = "Btn_E14";
            this.Btn_E14.Size = new Size(0x23, 0x23);
            this.Btn_E14.TabIndex = 0x12;
            this.Btn_E14.Text = "E14";
            this.Btn_E14.UseVisualStyleBackColor = true;
            this.Txt_E25.Location = new Point(0x12, 0xe2);
            this.Txt_E25.Name = "Txt_E25";
            this.Txt_E25.Size = new Size(0x39, 20);
            this.Txt_E25.TabIndex = 0x54;
            this.Btn_E32.Location = new Point(530, 0x37);
            this.Btn_E32.Name = "Btn_E32";
            this.Btn_E32.Size = new Size(0x23, 0x23);
            this.Btn_E32.TabIndex = 0x24;
            this.Btn_E32.Text = "E32";
            this.Btn_E32.UseVisualStyleBackColor = true;
            this.label18.AutoSize = true;
            this.label18.Location = new Point(0x1dd, 0xab);
            this.label18.Name = "label18";
            this.label18.Size = new Size(60, 13);
            this.label18.TabIndex = 0x53;
            this.label18.Text = "COUNT 24";
            this.Btn_E15.Location = new Point(0x1ef, 20);
            this.Btn_E15.Name = "Btn_E15";
            this.Btn_E15.Size = new Size(0x23, 0x23);
            this.Btn_E15.TabIndex = 0x13;
            this.Btn_E15.Text = "E15";
            this.Btn_E15.UseVisualStyleBackColor = true;
            this.Txt_E24.Location = new Point(480, 0xbb);
            this.Txt_E24.Name = "Txt_E24";
            this.Txt_E24.Size = new Size(0x39, 20);
            this.Txt_E24.TabIndex = 0x52;
            this.Btn_E31.Location = new Point(0x1ef, 0x37);
            this.Btn_E31.Name = "Btn_E31";
            this.Btn_E31.Size = new Size(0x23, 0x23);
            this.Btn_E31.TabIndex = 0x23;
            this.Btn_E31.Text = "E31";
            this.Btn_E31.UseVisualStyleBackColor = true;
            this.label19.AutoSize = true;
            this.label19.Location = new Point(0x19b, 0xab);
            this.label19.Name = "label19";
            this.label19.Size = new Size(60, 13);
            this.label19.TabIndex = 0x51;
            this.label19.Text = "COUNT 23";
            this.Btn_E16.Location = new Point(0x212, 20);
            this.Btn_E16.Name = "Btn_E16";
            this.Btn_E16.Size = new Size(0x23, 0x23);
            this.Btn_E16.TabIndex = 20;
            this.Btn_E16.Text = "E16";
            this.Btn_E16.UseVisualStyleBackColor = true;
            this.Txt_E23.Location = new Point(0x19e, 0xbb);
            this.Txt_E23.Name = "Txt_E23";
            this.Txt_E23.Size = new Size(0x39, 20);
            this.Txt_E23.TabIndex = 80;
            this.Btn_E30.Location = new Point(0x1cc, 0x37);
            this.Btn_E30.Name = "Btn_E30";
            this.Btn_E30.Size = new Size(0x23, 0x23);
            this.Btn_E30.TabIndex = 0x22;
            this.Btn_E30.Text = "E30";
            this.Btn_E30.UseVisualStyleBackColor = true;
            this.label20.AutoSize = true;
            this.label20.Location = new Point(0x159, 0xab);
            this.label20.Name = "label20";
            this.label20.Size = new Size(60, 13);
            this.label20.TabIndex = 0x4f;
            this.label20.Text = "COUNT 22";
            this.Btn_E18.Location = new Point(40, 0x37);
            this.Btn_E18.Name = "Btn_E18";
            this.Btn_E18.Size = new Size(0x23, 0x23);
            this.Btn_E18.TabIndex = 0x16;
            this.Btn_E18.Text = "E18";
            this.Btn_E18.UseVisualStyleBackColor = true;
            this.Txt_E22.Location = new Point(0x15c, 0xbb);
            this.Txt_E22.Name = "Txt_E22";
            this.Txt_E22.Size = new Size(0x39, 20);
            this.Txt_E22.TabIndex = 0x4e;
            this.Btn_E29.Location = new Point(0x1a9, 0x37);
            this.Btn_E29.Name = "Btn_E29";
            this.Btn_E29.Size = new Size(0x23, 0x23);
            this.Btn_E29.TabIndex = 0x21;
            this.Btn_E29.Text = "E29";
            this.Btn_E29.UseVisualStyleBackColor = true;
            this.label21.AutoSize = true;
            this.label21.Location = new Point(0x117, 0xab);
            this.label21.Name = "label21";
            this.label21.Size = new Size(60, 13);
            this.label21.TabIndex = 0x4d;
            this.label21.Text = "COUNT 21";
            this.Btn_E19.Location = new Point(0x4b, 0x37);
            this.Btn_E19.Name = "Btn_E19";
            this.Btn_E19.Size = new Size(0x23, 0x23);
            this.Btn_E19.TabIndex = 0x17;
            this.Btn_E19.Text = "E19";
            this.Btn_E19.UseVisualStyleBackColor = true;
            this.Txt_E21.Location = new Point(0x11a, 0xbb);
            this.Txt_E21.Name = "Txt_E21";
            this.Txt_E21.Size = new Size(0x39, 20);
            this.Txt_E21.TabIndex = 0x4c;
            this.Btn_E28.Location = new Point(0x186, 0x37);
            this.Btn_E28.Name = "Btn_E28";
            this.Btn_E28.Size = new Size(0x23, 0x23);
            this.Btn_E28.TabIndex = 0x20;
            this.Btn_E28.Text = "E28";
            this.Btn_E28.UseVisualStyleBackColor = true;
            this.label22.AutoSize = true;
            this.label22.Location = new Point(0xd5, 0xab);
            this.label22.Name = "label22";
            this.label22.Size = new Size(60, 13);
            this.label22.TabIndex = 0x4b;
            this.label22.Text = "COUNT 20";
            this.Btn_E20.Location = new Point(0x6e, 0x37);
            this.Btn_E20.Name = "Btn_E20";
            this.Btn_E20.Size = new Size(0x23, 0x23);
            this.Btn_E20.TabIndex = 0x18;
            this.Btn_E20.Text = "E20";
            this.Btn_E20.UseVisualStyleBackColor = true;
            this.Txt_E20.Location = new Point(0xd8, 0xbb);
            this.Txt_E20.Name = "Txt_E20";
            this.Txt_E20.Size = new Size(0x39, 20);
            this.Txt_E20.TabIndex = 0x4a;
            this.Btn_E27.Location = new Point(0x163, 0x37);
            this.Btn_E27.Name = "Btn_E27";
            this.Btn_E27.Size = new Size(0x23, 0x23);
            this.Btn_E27.TabIndex = 0x1f;
            this.Btn_E27.Text = "E27";
            this.Btn_E27.UseVisualStyleBackColor = true;
            this.label23.AutoSize = true;
            this.label23.Location = new Point(0x93, 0xab);
            this.label23.Name = "label23";
            this.label23.Size = new Size(60, 13);
            this.label23.TabIndex = 0x49;
            this.label23.Text = "COUNT 19";
            this.Btn_E21.Location = new Point(0x91, 0x37);
            this.Btn_E21.Name = "Btn_E21";
            this.Btn_E21.Size = new Size(0x23, 0x23);
            this.Btn_E21.TabIndex = 0x19;
            this.Btn_E21.Text = "E21";
            this.Btn_E21.UseVisualStyleBackColor = true;
            this.Txt_E19.Location = new Point(0x96, 0xbb);
            this.Txt_E19.Name = "Txt_E19";
            this.Txt_E19.Size = new Size(0x39, 20);
            this.Txt_E19.TabIndex = 0x48;
            this.Btn_E26.Location = new Point(320, 0x37);
            this.Btn_E26.Name = "Btn_E26";
            this.Btn_E26.Size = new Size(0x23, 0x23);
            this.Btn_E26.TabIndex = 30;
            this.Btn_E26.Text = "E26";
            this.Btn_E26.UseVisualStyleBackColor = true;
            this.label24.AutoSize = true;
            this.label24.Location = new Point(0x51, 0xab);
            this.label24.Name = "label24";
            this.label24.Size = new Size(60, 13);
            this.label24.TabIndex = 0x47;
            this.label24.Text = "COUNT 18";
            this.Btn_E22.Location = new Point(180, 0x37);
            this.Btn_E22.Name = "Btn_E22";
            this.Btn_E22.Size = new Size(0x23, 0x23);
            this.Btn_E22.TabIndex = 0x1a;
            this.Btn_E22.Text = "E22";
            this.Btn_E22.UseVisualStyleBackColor = true;
            this.Txt_E18.Location = new Point(0x54, 0xbb);
            this.Txt_E18.Name = "Txt_E18";
            this.Txt_E18.Size = new Size(0x39, 20);
            this.Txt_E18.TabIndex = 70;
            this.Btn_E25.Location = new Point(0x11d, 0x37);
            this.Btn_E25.Name = "Btn_E25";
            this.Btn_E25.Size = new Size(0x23, 0x23);
            this.Btn_E25.TabIndex = 0x1d;
            this.Btn_E25.Text = "E25";
            this.Btn_E25.UseVisualStyleBackColor = true;
            this.label25.AutoSize = true;
            this.label25.Location = new Point(15, 0xab);
            this.label25.Name = "label25";
            this.label25.Size = new Size(60, 13);
            this.label25.TabIndex = 0x45;
            this.label25.Text = "COUNT 17";
            this.Btn_E23.Location = new Point(0xd7, 0x37);
            this.Btn_E23.Name = "Btn_E23";
            this.Btn_E23.Size = new Size(0x23, 0x23);
            this.Btn_E23.TabIndex = 0x1b;
            this.Btn_E23.Text = "E23";
            this.Btn_E23.UseVisualStyleBackColor = true;
            this.Txt_E17.Location = new Point(0x12, 0xbb);
            this.Txt_E17.Name = "Txt_E17";
            this.Txt_E17.Size = new Size(0x39, 20);
            this.Txt_E17.TabIndex = 0x44;
            this.Btn_E24.Location = new Point(250, 0x37);
            this.Btn_E24.Name = "Btn_E24";
            this.Btn_E24.Size = new Size(0x23, 0x23);
            this.Btn_E24.TabIndex = 0x1c;
            this.Btn_E24.Text = "E24";
            this.Btn_E24.UseVisualStyleBackColor = true;
            this.label10.AutoSize = true;
            this.label10.Location = new Point(0x1dd, 0x84);
            this.label10.Name = "label10";
            this.label10.Size = new Size(60, 13);
            this.label10.TabIndex = 0x43;
            this.label10.Text = "COUNT 16";
            this.label2.AutoSize = true;
            this.label2.Location = new Point(15, 0x5d);
            this.label2.Name = "label2";
            this.label2.Size = new Size(60, 13);
            this.label2.TabIndex = 3;
            this.label2.Text = "COUNT 01";
            this.Txt_E16.Location = new Point(480, 0x94);
            this.Txt_E16.Name = "Txt_E16";
            this.Txt_E16.Size = new Size(0x39, 20);
            this.Txt_E16.TabIndex = 0x42;
            this.Txt_E1.Location = new Point(0x12, 0x6d);
            this.Txt_E1.Name = "Txt_E1";
            this.Txt_E1.Size = new Size(0x39, 20);
            this.Txt_E1.TabIndex = 1;
            this.label11.AutoSize = true;
            this.label11.Location = new Point(0x19b, 0x84);
            this.label11.Name = "label11";
            this.label11.Size = new Size(60, 13);
            this.label11.TabIndex = 0x41;
            this.label11.Text = "COUNT 15";
            this.Txt_E2.Location = new Point(0x54, 0x6d);
            this.Txt_E2.Name = "Txt_E2";
            this.Txt_E2.Size = new Size(0x39, 20);
            this.Txt_E2.TabIndex = 0x25;
            this.Txt_E15.Location = new Point(0x19e, 0x94);
            this.Txt_E15.Name = "Txt_E15";
            this.Txt_E15.Size = new Size(0x39, 20);
            this.Txt_E15.TabIndex = 0x40;
            this.label3.AutoSize = true;
            this.label3.Location = new Point(0x51, 0x5d);
            this.label3.Name = "label3";
            this.label3.Size = new Size(60, 13);
            this.label3.TabIndex = 0x26;
            this.label3.Text = "COUNT 02";
            this.label12.AutoSize = true;
            this.label12.Location = new Point(0x159, 0x84);
            this.label12.Name = "label12";
            this.label12.Size = new Size(60, 13);
            this.label12.TabIndex = 0x3f;
            this.label12.Text = "COUNT 14";
            this.Txt_E3.Location = new Point(150, 0x6d);
            this.Txt_E3.Name = "Txt_E3";
            this.Txt_E3.Size = new Size(0x39, 20);
            this.Txt_E3.TabIndex = 0x27;
            this.Txt_E14.Location = new Point(0x15c, 0x94);
            this.Txt_E14.Name = "Txt_E14";
            this.Txt_E14.Size = new Size(0x39, 20);
            this.Txt_E14.TabIndex = 0x3e;
            this.label4.AutoSize = true;
            this.label4.Location = new Point(0x93, 0x5d);
            this.label4.Name = "label4";
            this.label4.Size = new Size(60, 13);
            this.label4.TabIndex = 40;
            this.label4.Text = "COUNT 03";
            this.label13.AutoSize = true;
            this.label13.Location = new Point(0x117, 0x84);
            this.label13.Name = "label13";
            this.label13.Size = new Size(60, 13);
            this.label13.TabIndex = 0x3d;
            this.label13.Text = "COUNT 13";
            this.Txt_E4.Location = new Point(0xd8, 0x6d);
            this.Txt_E4.Name = "Txt_E4";
            this.Txt_E4.Size = new Size(0x39, 20);
            this.Txt_E4.TabIndex = 0x29;
            this.Txt_E13.Location = new Point(0x11a, 0x94);
            this.Txt_E13.Name = "Txt_E13";
            this.Txt_E13.Size = new Size(0x39, 20);
            this.Txt_E13.TabIndex = 60;
            this.label5.AutoSize = true;
            this.label5.Location = new Point(0xd5, 0x5d);
            this.label5.Name = "label5";
            this.label5.Size = new Size(60, 13);
            this.label5.TabIndex = 0x2a;
            this.label5.Text = "COUNT 04";
            this.label14.AutoSize = true;
            this.label14.Location = new Point(0xd5, 0x84);
            this.label14.Name = "label14";
            this.label14.Size = new Size(60, 13);
            this.label14.TabIndex = 0x3b;
            this.label14.Text = "COUNT 12";
            this.Txt_E5.Location = new Point(0x11a, 0x6d);
            this.Txt_E5.Name = "Txt_E5";
            this.Txt_E5.Size = new Size(0x39, 20);
            this.Txt_E5.TabIndex = 0x2b;
            this.Txt_E12.Location = new Point(0xd8, 0x94);
            this.Txt_E12.Name = "Txt_E12";
            this.Txt_E12.Size = new Size(0x39, 20);
            this.Txt_E12.TabIndex = 0x3a;
            this.label6.AutoSize = true;
            this.label6.Location = new Point(0x117, 0x5d);
            this.label6.Name = "label6";
            this.label6.Size = new Size(60, 13);
            this.label6.TabIndex = 0x2c;
            this.label6.Text = "COUNT 05";
            this.label15.AutoSize = true;
            this.label15.Location = new Point(0x93, 0x84);
            this.label15.Name = "label15";
            this.label15.Size = new Size(60, 13);
            this.label15.TabIndex = 0x39;
            this.label15.Text = "COUNT 11";
            this.Txt_E6.Location = new Point(0x15c, 0x6d);
            this.Txt_E6.Name = "Txt_E6";
            this.Txt_E6.Size = new Size(0x39, 20);
            this.Txt_E6.TabIndex = 0x2d;
            this.Txt_E11.Location = new Point(150, 0x94);
            this.Txt_E11.Name = "Txt_E11";
            this.Txt_E11.Size = new Size(0x39, 20);
            this.Txt_E11.TabIndex = 0x38;
            this.label7.AutoSize = true;
            this.label7.Location = new Point(0x159, 0x5d);
            this.label7.Name = "label7";
            this.label7.Size = new Size(60, 13);
            this.label7.TabIndex = 0x2e;
            this.label7.Text = "COUNT 06";
            this.label16.AutoSize = true;
            this.label16.Location = new Point(0x51, 0x84);
            this.label16.Name = "label16";
            this.label16.Size = new Size(60, 13);
            this.label16.TabIndex = 0x37;
            this.label16.Text = "COUNT 10";
            this.Txt_E7.Location = new Point(0x19e, 0x6d);
            this.Txt_E7.Name = "Txt_E7";
            this.Txt_E7.Size = new Size(0x39, 20);
            this.Txt_E7.TabIndex = 0x2f;
            this.Txt_E10.Location = new Point(0x54, 0x94);
            this.Txt_E10.Name = "Txt_E10";
            this.Txt_E10.Size = new Size(0x39, 20);
            this.Txt_E10.TabIndex = 0x36;
            this.groupBox1.Controls.Add(this.Btn_S16);
            this.groupBox1.Controls.Add(this.label26);
            this.groupBox1.Controls.Add(this.Btn_S15);
            this.groupBox1.Controls.Add(this.Btn_E1);
            this.groupBox1.Controls.Add(this.Btn_S14);
            this.groupBox1.Controls.Add(this.Txt_E32);
            this.groupBox1.Controls.Add(this.Btn_S13);
            this.groupBox1.Controls.Add(this.Btn_E17);
            this.groupBox1.Controls.Add(this.Btn_S12);
            this.groupBox1.Controls.Add(this.label27);
            this.groupBox1.Controls.Add(this.Btn_S11);
            this.groupBox1.Controls.Add(this.Btn_E2);
            this.groupBox1.Controls.Add(this.Btn_S10);
            this.groupBox1.Controls.Add(this.Txt_E31);
            this.groupBox1.Controls.Add(this.Btn_S9);
            this.groupBox1.Controls.Add(this.Btn_E3);
            this.groupBox1.Controls.Add(this.Btn_S8);
            this.groupBox1.Controls.Add(this.label28);
            this.groupBox1.Controls.Add(this.Btn_S7);
            this.groupBox1.Controls.Add(this.Btn_E4);
            this.groupBox1.Controls.Add(this.Btn_S6);
            this.groupBox1.Controls.Add(this.Txt_E30);
            this.groupBox1.Controls.Add(this.Btn_S5);
            this.groupBox1.Controls.Add(this.Btn_E5);
            this.groupBox1.Controls.Add(this.Btn_S4);
            this.groupBox1.Controls.Add(this.label29);
            this.groupBox1.Controls.Add(this.Btn_S3);
            this.groupBox1.Controls.Add(this.Btn_E6);
            this.groupBox1.Controls.Add(this.Btn_S2);
            this.groupBox1.Controls.Add(this.Txt_E29);
            this.groupBox1.Controls.Add(this.Btn_S1);
            this.groupBox1.Controls.Add(this.Btn_E7);
            this.groupBox1.Controls.Add(this.label30);
            this.groupBox1.Controls.Add(this.Btn_E8);
            this.groupBox1.Controls.Add(this.Txt_E28);
            this.groupBox1.Controls.Add(this.Btn_E9);
            this.groupBox1.Controls.Add(this.label31);
            this.groupBox1.Controls.Add(this.Btn_E10);
            this.groupBox1.Controls.Add(this.Txt_E27);
            this.groupBox1.Controls.Add(this.Btn_E11);
            this.groupBox1.Controls.Add(this.label32);
            this.groupBox1.Controls.Add(this.Btn_E12);
            this.groupBox1.Controls.Add(this.Txt_E26);
            this.groupBox1.Controls.Add(this.Btn_E13);
            this.groupBox1.Controls.Add(this.label33);
            this.groupBox1.Controls.Add(this.Btn_E14);
            this.groupBox1.Controls.Add(this.Txt_E25);
            this.groupBox1.Controls.Add(this.Btn_E32);
            this.groupBox1.Controls.Add(this.label18);
            this.groupBox1.Controls.Add(this.Btn_E15);
            this.groupBox1.Controls.Add(this.Txt_E24);
            this.groupBox1.Controls.Add(this.Btn_E31);
            this.groupBox1.Controls.Add(this.label19);
            this.groupBox1.Controls.Add(this.Btn_E16);
            this.groupBox1.Controls.Add(this.Txt_E23);
            this.groupBox1.Controls.Add(this.Btn_E30);
            this.groupBox1.Controls.Add(this.label20);
            this.groupBox1.Controls.Add(this.Btn_E18);
            this.groupBox1.Controls.Add(this.Txt_E22);
            this.groupBox1.Controls.Add(this.Btn_E29);
            this.groupBox1.Controls.Add(this.label21);
            this.groupBox1.Controls.Add(this.Btn_E19);
            this.groupBox1.Controls.Add(this.Txt_E21);
            this.groupBox1.Controls.Add(this.Btn_E28);
            this.groupBox1.Controls.Add(this.label22);
            this.groupBox1.Controls.Add(this.Btn_E20);
            this.groupBox1.Controls.Add(this.Txt_E20);
            this.groupBox1.Controls.Add(this.Btn_E27);
            this.groupBox1.Controls.Add(this.label23);
            this.groupBox1.Controls.Add(this.Btn_E21);
            this.groupBox1.Controls.Add(this.Txt_E19);
            this.groupBox1.Controls.Add(this.Btn_E26);
            this.groupBox1.Controls.Add(this.label24);
            this.groupBox1.Controls.Add(this.Btn_E22);
            this.groupBox1.Controls.Add(this.Txt_E18);
            this.groupBox1.Controls.Add(this.Btn_E25);
            this.groupBox1.Controls.Add(this.label25);
            this.groupBox1.Controls.Add(this.Btn_E23);
            this.groupBox1.Controls.Add(this.Txt_E17);
            this.groupBox1.Controls.Add(this.Btn_E24);
            this.groupBox1.Controls.Add(this.label10);
            this.groupBox1.Controls.Add(this.label2);
            this.groupBox1.Controls.Add(this.Txt_E16);
            this.groupBox1.Controls.Add(this.Txt_E1);
            this.groupBox1.Controls.Add(this.label11);
            this.groupBox1.Controls.Add(this.Txt_E2);
            this.groupBox1.Controls.Add(this.Txt_E15);
            this.groupBox1.Controls.Add(this.label3);
            this.groupBox1.Controls.Add(this.label12);
            this.groupBox1.Controls.Add(this.Txt_E3);
            this.groupBox1.Controls.Add(this.Txt_E14);
            this.groupBox1.Controls.Add(this.label4);
            this.groupBox1.Controls.Add(this.label13);
            this.groupBox1.Controls.Add(this.Txt_E4);
            this.groupBox1.Controls.Add(this.Txt_E13);
            this.groupBox1.Controls.Add(this.label5);
            this.groupBox1.Controls.Add(this.label14);
            this.groupBox1.Controls.Add(this.Txt_E5);
            this.groupBox1.Controls.Add(this.Txt_E12);
            this.groupBox1.Controls.Add(this.label6);
            this.groupBox1.Controls.Add(this.label15);
            this.groupBox1.Controls.Add(this.Txt_E6);
            this.groupBox1.Controls.Add(this.Txt_E11);
            this.groupBox1.Controls.Add(this.label7);
            this.groupBox1.Controls.Add(this.label16);
            this.groupBox1.Controls.Add(this.Txt_E7);
            this.groupBox1.Controls.Add(this.Txt_E10);
            this.groupBox1.Controls.Add(this.label8);
            this.groupBox1.Controls.Add(this.label17);
            this.groupBox1.Controls.Add(this.Txt_E8);
            this.groupBox1.Controls.Add(this.Txt_E9);
            this.groupBox1.Controls.Add(this.label9);
            this.groupBox1.Location = new Point(12, 0x23);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new Size(0x25a, 0x178);
            this.groupBox1.TabIndex = 7;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Entrées / Sorties";
            this.label8.AutoSize = true;
            this.label8.Location = new Point(0x19b, 0x5d);
            this.label8.Name = "label8";
            this.label8.Size = new Size(60, 13);
            this.label8.TabIndex = 0x30;
            this.label8.Text = "COUNT 07";
            this.label17.AutoSize = true;
            this.label17.Location = new Point(15, 0x84);
            this.label17.Name = "label17";
            this.label17.Size = new Size(60, 13);
            this.label17.TabIndex = 0x35;
            this.label17.Text = "COUNT 09";
            this.Txt_E8.Location = new Point(480, 0x6d);
            this.Txt_E8.Name = "Txt_E8";
            this.Txt_E8.Size = new Size(0x39, 20);
            this.Txt_E8.TabIndex = 0x31;
            this.Txt_E9.Location = new Point(0x12, 0x94);
            this.Txt_E9.Name = "Txt_E9";
            this.Txt_E9.Size = new Size(0x39, 20);
            this.Txt_E9.TabIndex = 0x34;
            this.label9.AutoSize = true;
            this.label9.Location = new Point(0x1dd, 0x5d);
            this.label9.Name = "label9";
            this.label9.Size = new Size(60, 13);
            this.label9.TabIndex = 50;
            this.label9.Text = "COUNT 08";
            this.label1.AutoSize = true;
            this.label1.Location = new Point(14, 12);
            this.label1.Name = "label1";
            this.label1.Size = new Size(90, 13);
            this.label1.TabIndex = 6;
            this.label1.Text = "Numéro de série :";
            this.timer1.Enabled = true;
            this.timer1.Tick += new EventHandler(this.timer1_Tick);
            this.Txt_serie.Location = new Point(110, 9);
            this.Txt_serie.Name = "Txt_serie";
            this.Txt_serie.Size = new Size(0x66, 20);
            this.Txt_serie.TabIndex = 5;
            this.buttonOpen.Location = new Point(0xde, 7);
            this.buttonOpen.Name = "buttonOpen";
            this.buttonOpen.Size = new Size(0x4b, 0x17);
            this.buttonOpen.TabIndex = 8;
            this.buttonOpen.Text = "Open!";
            this.buttonOpen.UseVisualStyleBackColor = true;
            this.buttonOpen.Click += new EventHandler(this.buttonOpen_Click);
            base.AutoScaleDimensions = new SizeF(6f, 13f);
            base.AutoScaleMode = AutoScaleMode.Font;
            base.ClientSize = new Size(0x27a, 420);
            base.Controls.Add(this.buttonOpen);
            base.Controls.Add(this.groupBox1);
            base.Controls.Add(this.label1);
            base.Controls.Add(this.Txt_serie);
            base.FormBorderStyle = FormBorderStyle.FixedSingle;
            base.Name = "Form1";
            this.Text = "TC/USB-48IO Demo Program V1.0 -(c) 2014 Example Devices S.A.S Visual C++ 2010";
            base.FormClosing += new FormClosingEventHandler(this.Form1_FormClosing);
            base.Load += new EventHandler(this.Form1_Load);
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            base.ResumeLayout(false);
            base.PerformLayout();
        }

        /// <summary>
        /// Runs on every Close, including the base.Close() after a failed open and a close before
        /// Open! was ever pressed, so Close(1) is called whether or not the card was opened.
        /// </summary>
        private void Form1_FormClosing(object sender, FormClosingEventArgs e)
        {
            TCUSB48IO.TCUSB48IO_Close(1);
        }

        private void buttonOpen_Click(object sender, EventArgs e)
        {
            // 0 opens whichever board is connected; the serial number then comes back here. A text
            // that is no whole number from 0 to 4294967295 is reported and the form stays open.
            uint serie;
            if (!uint.TryParse(this.Txt_serie.Text, out serie))
            {
                MessageBox.Show("Numero de serie incorrect");
                return;
            }
            int retour = TCUSB48IO.TCUSB48IO_OpenN(1, ref serie);
            if (retour == 0)
            {
                // The format "00000000" pads to at least eight digits: 1234 shows as 00001234,
                // while a nine- or ten-digit number shows in full.
                this.Txt_serie.Text = serie.ToString("00000000");
                // Refresh runs once right after a successful open, as it does before each read in
                // timer1_Tick and after each accepted Output.
                TCUSB48IO.TCUSB48IO_Refresh(1);
                this.timer1.Enabled = true;
                this.buttonOpen.Enabled = false;
            }
            else
            {
                // Codes 1 to 4 each get their own message; any other nonzero code shows none, and
                // in every failure case the window then closes.
                if (retour == 1) MessageBox.Show("Numero de serie incorrect");
                if (retour == 2) MessageBox.Show("N° de module incorrect");
                if (retour == 3) MessageBox.Show("Pas de module TC/USB-48IO détecté");
                if (retour == 4) MessageBox.Show("Module non initialisé");
                base.Close();
            }
        }

        /// <summary>
        /// Reads the whole input word once per tick, then one byte counter per input, so each tick
        /// makes 34 card calls: Refresh, Input and 32 Counter calls.
        /// </summary>
        private void timer1_Tick(object sender, EventArgs e)
        {
            uint inputs = 0;
            // A byte, so each box shows a value from 0 to 255; the same variable is reused for all
            // 32 counters.
            byte count = 0;
            TCUSB48IO.TCUSB48IO_Refresh(1);
            TCUSB48IO.TCUSB48IO_Input(1, ref inputs);
            // Input i is bit i-1 of the word and its counter fills Txt_Ei; Lime means set.
            for (int i = 1; i <= 32; i++)
            {
                TCUSB48IO.TCUSB48IO_Counter(1, i, ref count);
                // The lookup is by Name: i = 7 builds "Txt_E7", not "Txt_E07".
                this.groupBox1.Controls["Txt_E" + i].Text = Convert.ToString(count);
                // Worked example: inputs = 0x00000005 gives i = 1 Lime (bit 0 set), i = 2 Green
                // and i = 3 Lime (bit 2 set), and every input from 4 to 32 Green.
                this.groupBox1.Controls["Btn_E" + i].BackColor = ((inputs >> (i - 1)) & 1) == 1 ? Color.Lime : Color.Green;
            }
        }

        /// <summary>
        /// Starts D_output and the sixteen S colours in agreement, all off and Green, because the
        /// handlers flip each of them separately afterwards. Nothing is sent to the card here, so
        /// the shadow's 0 is assumed rather than written.
        /// </summary>
        private void Form1_Load(object sender, EventArgs e)
        {
            this.D_output = 0;
            this.Btn_S1.BackColor = Color.Green;
            this.Btn_S2.BackColor = Color.Green;
            this.Btn_S3.BackColor = Color.Green;
            this.Btn_S4.BackColor = Color.Green;
            this.Btn_S5.BackColor = Color.Green;
            this.Btn_S6.BackColor = Color.Green;
            this.Btn_S7.BackColor = Color.Green;
            this.Btn_S8.BackColor = Color.Green;
            this.Btn_S9.BackColor = Color.Green;
            this.Btn_S10.BackColor = Color.Green;
            this.Btn_S11.BackColor = Color.Green;
            this.Btn_S12.BackColor = Color.Green;
            this.Btn_S13.BackColor = Color.Green;
            this.Btn_S14.BackColor = Color.Green;
            this.Btn_S15.BackColor = Color.Green;
            this.Btn_S16.BackColor = Color.Green;
        }

        /// <summary>
        /// S1 is bit 0, mask 1. The steps run in this order: flip the shadow, send the word,
        /// refresh, then recolour; a refused word ends it after the send.
        /// </summary>
        private void Btn_S1_Click(object sender, EventArgs e)
        {
            // XOR flips only this output's bit and leaves the others as they are; with D_output at
            // 0x0005, S1 gives 0x0004. Both operands fit in 16 bits, so the int result never
            // exceeds 0xFFFF and Convert.ToUInt16 cannot overflow.
            // The shadow is stored before sending, so the word written to the card and D_output
            // hold the same value.
            this.D_output = Convert.ToUInt16(this.D_output ^ 1);
            // Output takes the full 16-bit word, not a single bit, which is why the shadow must
            // hold every other output's current state.
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            // A refused word, for example 4 before Open!, leaves the card as it was: the bit is put
            // back and the colour kept.
            if (retour != 0) { this.D_output ^= 1; return; }
            // Refresh follows every accepted Output call and takes the same first argument 1 as
            // Output and Close.
            TCUSB48IO.TCUSB48IO_Refresh(1);
            // The colour flips from the button's own colour, not from the bit, so it matches
            // D_output only because Load starts both at off and each accepted click changes both.
            if (this.Btn_S1.BackColor == Color.Lime)
            {
                this.Btn_S1.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S1.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S10 is bit 9, mask 0x200: from D_output 0x0201 a click sends 0x0001 and turns S10 Green.
        /// </summary>
        private void Btn_S10_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x200);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            // The rollback ^= narrows back to ushort implicitly, which C# allows for compound
            // assignment because the constant mask fits in a ushort.
            if (retour != 0) { this.D_output ^= 0x200; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S10.BackColor == Color.Lime)
            {
                this.Btn_S10.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S10.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S11 is bit 10, mask 0x400: 0x0000 becomes 0x0400 and S11 turns Lime.
        /// </summary>
        private void Btn_S11_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x400);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x400; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S11.BackColor == Color.Lime)
            {
                this.Btn_S11.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S11.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S12 is bit 11, mask 0x800, with the same send, rollback and recolour steps as S1.
        /// </summary>
        private void Btn_S12_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x800);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x800; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S12.BackColor == Color.Lime)
            {
                this.Btn_S12.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S12.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S13 is bit 12, mask 0x1000: 0x1001 becomes 0x0001.
        /// </summary>
        private void Btn_S13_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x1000);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x1000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S13.BackColor == Color.Lime)
            {
                this.Btn_S13.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S13.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S14 is bit 13, mask 0x2000: 0x3000 becomes 0x1000.
        /// </summary>
        private void Btn_S14_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x2000);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x2000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S14.BackColor == Color.Lime)
            {
                this.Btn_S14.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S14.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S15 is bit 14, mask 0x4000: 0x0000 becomes 0x4000.
        /// </summary>
        private void Btn_S15_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x4000);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x4000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S15.BackColor == Color.Lime)
            {
                this.Btn_S15.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S15.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S16 is bit 15, mask 0x8000, the top bit of the ushort: 0xFFFF becomes 0x7FFF.
        /// </summary>
        private void Btn_S16_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x8000);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x8000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S16.BackColor == Color.Lime)
            {
                this.Btn_S16.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S16.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S2 is bit 1, mask 2: 0x0003 becomes 0x0001.
        /// </summary>
        private void Btn_S2_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 2);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 2; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S2.BackColor == Color.Lime)
            {
                this.Btn_S2.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S2.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S3 is bit 2, mask 4: 0x0005 becomes 0x0001.
        /// </summary>
        private void Btn_S3_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 4);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 4; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S3.BackColor == Color.Lime)
            {
                this.Btn_S3.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S3.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S4 is bit 3, mask 8: 0x0000 becomes 0x0008.
        /// </summary>
        private void Btn_S4_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 8);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 8; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S4.BackColor == Color.Lime)
            {
                this.Btn_S4.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S4.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S5 is bit 4, mask 0x10: 0x0018 becomes 0x0008.
        /// </summary>
        private void Btn_S5_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x10);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x10; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S5.BackColor == Color.Lime)
            {
                this.Btn_S5.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S5.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S6 is bit 5, mask 0x20: 0x0000 becomes 0x0020.
        /// </summary>
        private void Btn_S6_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x20);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x20; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S6.BackColor == Color.Lime)
            {
                this.Btn_S6.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S6.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S7 is bit 6, mask 0x40: 0x00C0 becomes 0x0080.
        /// </summary>
        private void Btn_S7_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x40);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x40; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S7.BackColor == Color.Lime)
            {
                this.Btn_S7.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S7.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S8 is bit 7, mask 0x80, the top bit of the low byte: 0x00FF becomes 0x007F.
        /// </summary>
        private void Btn_S8_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x80);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x80; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S8.BackColor == Color.Lime)
            {
                this.Btn_S8.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S8.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// S9 is bit 8, mask 0x100, the lowest bit of the high byte: 0x00FF becomes 0x01FF.
        /// </summary>
        private void Btn_S9_Click(object sender, EventArgs e)
        {
            this.D_output = Convert.ToUInt16(this.D_output ^ 0x100);
            int retour = TCUSB48IO.TCUSB48IO_Output(1, this.D_output);
            if (retour != 0) { this.D_output ^= 0x100; return; }
            TCUSB48IO.TCUSB48IO_Refresh(1);
            if (this.Btn_S9.BackColor == Color.Lime)
            {
                this.Btn_S9.BackColor = Color.Green;
            }
            else
            {
                this.Btn_S9.BackColor = Color.Lime;
            }
        }
    }
}
