/*
 * Drives one TC/USB-48IO module, number 1, from a window of 16 output buttons and 32 input
 * indicators with counter boxes. On load the module is opened and its serial number shown. Each
 * output click flips one bit in the shared 16-bit word D_output and sends the whole word to the
 * module. Only if the module accepts it does the handler refresh and swap that button between
 * Green (off) and Lime (on). A timer tick refreshes the module, reads the 32-bit input word and 32
 * counters, and repaints every input button and counter box; closing the form closes module 1.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using TCUSB48IO = Test_TCUSB48IO.TCUSB48IOx64;

namespace WindowsFormsApplication1
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Builds the controls and wires their events through the designer code; the timer is
        /// created already enabled there, and no module call is made until Load.
        /// </summary>
        public Form1()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Shadow copy of all 16 outputs, bit 0 (0x01) for S1 up to bit 15 (0x8000) for S16. Every
        /// click sends the full word, so this field is the only record of the other fifteen
        /// outputs. It starts at 0, matching the all-Green buttons set in Form1_Load, and a set bit
        /// goes with a Lime button as long as both are flipped together.
        /// </summary>
        ushort D_output=0;

        /// <summary>
        /// Hooked to Txt_E1's TextChanged in the designer, so it runs each time the timer writes a
        /// new count into that box; the empty body gives that no effect.
        /// </summary>
        private void textBox2_TextChanged(object sender, EventArgs e)
        {

        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // Open status: 0 means success, 1 to 4 map to the messages below, and anything above 4
            // is shown as an unknown error number.
            int retour;
            // Filled in through ref by the open call; if the call leaves it unwritten, the serial
            // box shows 0.
            uint serie=0;
            // Module number 1, the same value every handler and the close call pass, so changing
            // the module means changing it in all of them.
            int mod=1;

            retour = TCUSB48IO.TCUSB48IO_OpenN(mod,ref serie);

            // A failed open only shows a message; the form still loads, the buttons are still
            // painted and the enabled timer keeps polling the module.
            if(retour!=0)
            {
                if(retour==1) MessageBox.Show("Numero de serie incorrect");
                if(retour==2) MessageBox.Show("N° de module incorrect");
                if(retour==3) MessageBox.Show("Pas de module TC/USB-48IO détecté");
                if(retour==4) MessageBox.Show("Module non initialisé");
                // A negative code matches none of these tests, so no message appears for it.
                if (retour>4) MessageBox.Show("Erreur inconue n°" + Convert.ToString(retour));
            }

            // Shows whatever serial number the open call left in serie, even when it reported an
            // error.
            Txt_serie.Text = Convert.ToString(serie);
            // All 16 outputs are painted Green to match D_output = 0; the click handlers flip the
            // colour instead of deriving it from the bit, so this starting pairing is what keeps
            // colour and bit in step.
            Btn_S1.BackColor = Color.Green;
            Btn_S2.BackColor = Color.Green;
            Btn_S3.BackColor = Color.Green;
            Btn_S4.BackColor = Color.Green;
            Btn_S5.BackColor = Color.Green;
            Btn_S6.BackColor = Color.Green;
            Btn_S7.BackColor = Color.Green;
            Btn_S8.BackColor = Color.Green;
            Btn_S9.BackColor = Color.Green;
            Btn_S10.BackColor = Color.Green;
            Btn_S11.BackColor = Color.Green;
            Btn_S12.BackColor = Color.Green;
            Btn_S13.BackColor = Color.Green;
            Btn_S14.BackColor = Color.Green;
            Btn_S15.BackColor = Color.Green;
            Btn_S16.BackColor = Color.Green;

        }

        /// <summary>
        /// Toggles output S1 (bit 0x01); the other fifteen click handlers below follow the same
        /// steps with their own bit.
        /// </summary>
        private void Btn_S1_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            // XOR flips only this bit: with D_output = 0x0004 (S3 on), 0x0004 ^ 0x01 = 0x0005, so
            // S1 turns on and S3 stays on; a second click gives 0x0004 again. ushort ^ int yields
            // an int, hence the conversion back, which cannot overflow because both operands fit
            // in 16 bits.
            D_output = Convert.ToUInt16(D_output ^ 0x01);
            // Sends the whole 16-bit word, not just the changed bit, so D_output must already hold
            // the state of every output before this call.
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            // A refused word, for example when the module did not open, leaves it as it was: the
            // bit is put back and the colour kept.
            if (retour != 0) { D_output ^= 0x01; return; }
            // Reached only after the word was accepted; the colour change comes after it so the
            // button never shows a state the module refused.
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            // The colour is flipped rather than read from D_output, so it stays right only while
            // button and bit started in step, as Form1_Load sets them.
            if (Btn_S1.BackColor == Color.Lime)
            {
                Btn_S1.BackColor = Color.Green;
            }
            else
            {
                Btn_S1.BackColor = Color.Lime;
            }


        }

        /// <summary>
        /// Same steps as Btn_S1_Click, on bit 0x02 for S2.
        /// </summary>
        private void Btn_S2_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x02);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            // The compound ^= converts back to ushort implicitly, so undoing the bit needs no
            // Convert call.
            if (retour != 0) { D_output ^= 0x02; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S2.BackColor == Color.Lime)
            {
                Btn_S2.BackColor = Color.Green;
            }
            else
            {
                Btn_S2.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// Same steps on bit 0x04 for S3.
        /// </summary>
        private void Btn_S3_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x04);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x04; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S3.BackColor == Color.Lime)
            {
                Btn_S3.BackColor = Color.Green;
            }
            else
            {
                Btn_S3.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// Same steps on bit 0x08 for S4.
        /// </summary>
        private void Btn_S4_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x08);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x08; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S4.BackColor == Color.Lime)
            {
                Btn_S4.BackColor = Color.Green;
            }
            else
            {
                Btn_S4.BackColor = Color.Lime;
            }
        }

        private void Btn_S5_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;

            // 0x10 is bit 4, the fifth output; each handler's mask is the previous one doubled.
            D_output = Convert.ToUInt16(D_output ^ 0x10);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x10; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S5.BackColor == Color.Lime)
            {
                Btn_S5.BackColor = Color.Green;
            }
            else
            {
                Btn_S5.BackColor = Color.Lime;
            }
        }

        private void Btn_S6_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;

            D_output = Convert.ToUInt16(D_output ^ 0x20);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x20; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S6.BackColor == Color.Lime)
            {
                Btn_S6.BackColor = Color.Green;
            }
            else
            {
                Btn_S6.BackColor = Color.Lime;
            }
        }

        private void Btn_S7_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x40);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x40; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S7.BackColor == Color.Lime)
            {
                Btn_S7.BackColor = Color.Green;
            }
            else
            {
                Btn_S7.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// 0x80 is bit 7, the last output held in the low byte of D_output.
        /// </summary>
        private void Btn_S8_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x80);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x80; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S8.BackColor == Color.Lime)
            {
                Btn_S8.BackColor = Color.Green;
            }
            else
            {
                Btn_S8.BackColor = Color.Lime;
            }
        }

        private void Btn_S9_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            // 0x100 is bit 8: outputs S9 to S16 live in the high byte of the word.
            D_output = Convert.ToUInt16(D_output ^ 0x100);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x100; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S9.BackColor == Color.Lime)
            {
                Btn_S9.BackColor = Color.Green;
            }
            else
            {
                Btn_S9.BackColor = Color.Lime;
            }
        }

        private void Btn_S10_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x200);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x200; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S10.BackColor == Color.Lime)
            {
                Btn_S10.BackColor = Color.Green;
            }
            else
            {
                Btn_S10.BackColor = Color.Lime;
            }
        }

        private void Btn_S11_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x400);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x400; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S11.BackColor == Color.Lime)
            {
                Btn_S11.BackColor = Color.Green;
            }
            else
            {
                Btn_S11.BackColor = Color.Lime;
            }
        }

        private void Btn_S12_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x800);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x800; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S12.BackColor == Color.Lime)
            {
                Btn_S12.BackColor = Color.Green;
            }
            else
            {
                Btn_S12.BackColor = Color.Lime;
            }
        }

        private void Btn_S13_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x1000);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x1000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S13.BackColor == Color.Lime)
            {
                Btn_S13.BackColor = Color.Green;
            }
            else
            {
                Btn_S13.BackColor = Color.Lime;
            }
        }

        private void Btn_S14_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x2000);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x2000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S14.BackColor == Color.Lime)
            {
                Btn_S14.BackColor = Color.Green;
            }
            else
            {
                Btn_S14.BackColor = Color.Lime;
            }
        }

        private void Btn_S15_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            D_output = Convert.ToUInt16(D_output ^ 0x4000);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x4000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S15.BackColor == Color.Lime)
            {
                Btn_S15.BackColor = Color.Green;
            }
            else
            {
                Btn_S15.BackColor = Color.Lime;
            }
        }

        private void Btn_S16_Click(object sender, EventArgs e)
        {
            long retour = 0;
            int mod = 1;


            // 0x8000 is the top bit of the ushort; both 0 ^ 0x8000 and 0x8000 ^ 0x8000 stay within
            // 0 to 0xFFFF, so Convert.ToUInt16 accepts the result.
            D_output = Convert.ToUInt16(D_output ^ 0x8000);
            retour = TCUSB48IO.TCUSB48IO_Output(mod, D_output);
            if (retour != 0) { D_output ^= 0x8000; return; }
            TCUSB48IO.TCUSB48IO_Refresh(mod);

            if (Btn_S16.BackColor == Color.Lime)
            {
                Btn_S16.BackColor = Color.Green;
            }
            else
            {
                Btn_S16.BackColor = Color.Lime;
            }
        }

        /// <summary>
        /// Polls module 1 on every tick and repaints the whole input side. No return code is
        /// checked here, so the display shows whatever these variables hold after the calls.
        /// </summary>
        private void timer1_Tick(object sender, EventArgs e)
        {
            int mod = 1;
            // Starts at 0 on each tick; bit 0 is E1 through bit 31 (0x80000000) for E32.
            uint D_inputs = 0;

            // One byte reused for all 32 counters; each counter's value is copied into its box
            // before the next call overwrites it, so the call-then-display order per counter
            // matters.
            byte Tab_count = 0;
            

            /*--- Actualiser les inputs sur le module ---*/
            /*-------------------------------------------*/
            TCUSB48IO.TCUSB48IO_Refresh(mod);


            /*--- Etat Général des entrées----------------*/
            /*--------------------------------------------*/
            TCUSB48IO.TCUSB48IO_Input(mod, ref D_inputs);

            /*--- Acquisition du comptage E01 à E32 ----*/
            /*------------------------------------------*/
            TCUSB48IO.TCUSB48IO_Counter(mod, 1, ref Tab_count);
            // Counters are numbered from 1, counter n going to box Txt_E n; held in a byte, a
            // count shows as 0 to 255.
            Txt_E1.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 2, ref Tab_count);
            Txt_E2.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 3, ref Tab_count);
            Txt_E3.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 4, ref Tab_count);
            Txt_E4.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 5, ref Tab_count);
            Txt_E5.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 6, ref Tab_count);
            Txt_E6.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 7, ref Tab_count);
            Txt_E7.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 8, ref Tab_count);
            Txt_E8.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 9, ref Tab_count);
            Txt_E9.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 10, ref Tab_count);
            Txt_E10.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 11, ref Tab_count);
            Txt_E11.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 12, ref Tab_count);
            Txt_E12.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 13, ref Tab_count);
            Txt_E13.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 14, ref Tab_count);
            Txt_E14.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 15, ref Tab_count);
            Txt_E15.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 16, ref Tab_count);
            Txt_E16.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 17, ref Tab_count);
            Txt_E17.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 18, ref Tab_count);
            Txt_E18.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 19, ref Tab_count);
            Txt_E19.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 20, ref Tab_count);
            Txt_E20.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 21, ref Tab_count);
            Txt_E21.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 22, ref Tab_count);
            Txt_E22.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 23, ref Tab_count);
            Txt_E23.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 24, ref Tab_count);
            Txt_E24.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 25, ref Tab_count);
            Txt_E25.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 26, ref Tab_count);
            Txt_E26.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 27, ref Tab_count);
            Txt_E27.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 28, ref Tab_count);
            Txt_E28.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 29, ref Tab_count);
            Txt_E29.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 30, ref Tab_count);
            Txt_E30.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 31, ref Tab_count);
            Txt_E31.Text = Convert.ToString(Tab_count);
            TCUSB48IO.TCUSB48IO_Counter(mod, 32, ref Tab_count);
            Txt_E32.Text = Convert.ToString(Tab_count);

            /*--- Etat des entrées dans D_inputs----------*/
            /*-----------------------------------------*/
            if ((D_inputs&0x01) == 0x01) Btn_E1.BackColor =  Color.Lime; else Btn_E1.BackColor =  Color.Green;
            // Each test masks one bit and sets the colour outright rather than toggling it: with
            // D_inputs = 0x00000011, E1 and E5 turn Lime and every other input button Green on
            // this tick.
            if ((D_inputs&0x02) == 0x02) Btn_E2.BackColor =  Color.Lime; else Btn_E2.BackColor =  Color.Green;
            if ((D_inputs&0x04) == 0x04) Btn_E3.BackColor =  Color.Lime; else Btn_E3.BackColor =  Color.Green;
            if ((D_inputs&0x08) == 0x08) Btn_E4.BackColor =  Color.Lime; else Btn_E4.BackColor =  Color.Green;
            if ((D_inputs&0x10) == 0x10) Btn_E5.BackColor =  Color.Lime; else Btn_E5.BackColor =  Color.Green;
            if ((D_inputs&0x20) == 0x20) Btn_E6.BackColor =  Color.Lime; else Btn_E6.BackColor =  Color.Green;
            if ((D_inputs&0x40) == 0x40) Btn_E7.BackColor =  Color.Lime; else Btn_E7.BackColor =  Color.Green;
            if ((D_inputs&0x80) == 0x80) Btn_E8.BackColor =  Color.Lime; else Btn_E8.BackColor =  Color.Green;
            // 0x100 is bit 8, so E9 to E16 come from the second byte of the input word.
            if ((D_inputs&0x100) == 0x100) Btn_E9.BackColor =  Color.Lime; else Btn_E9.BackColor =  Color.Green;
            if ((D_inputs&0x200) == 0x200) Btn_E10.BackColor =  Color.Lime; else Btn_E10.BackColor =  Color.Green;
            if ((D_inputs&0x400) == 0x400) Btn_E11.BackColor =  Color.Lime; else Btn_E11.BackColor =  Color.Green;
            if ((D_inputs&0x800) == 0x800) Btn_E12.BackColor =  Color.Lime; else Btn_E12.BackColor =  Color.Green;
            if ((D_inputs&0x1000) == 0x1000) Btn_E13.BackColor =  Color.Lime; else Btn_E13.BackColor =  Color.Green;
            if ((D_inputs&0x2000) == 0x2000) Btn_E14.BackColor =  Color.Lime; else Btn_E14.BackColor =  Color.Green;
            if ((D_inputs&0x4000) == 0x4000) Btn_E15.BackColor =  Color.Lime; else Btn_E15.BackColor =  Color.Green;
            if ((D_inputs&0x8000) == 0x8000) Btn_E16.BackColor =  Color.Lime; else Btn_E16.BackColor =  Color.Green;
            // From 0x10000 up the masks test the upper 16 bits, inputs E17 to E32.
            if ((D_inputs&0x10000) == 0x10000) Btn_E17.BackColor =  Color.Lime; else Btn_E17.BackColor =  Color.Green;
            if ((D_inputs&0x20000) == 0x20000) Btn_E18.BackColor =  Color.Lime; else Btn_E18.BackColor =  Color.Green;
            if ((D_inputs&0x40000) == 0x40000) Btn_E19.BackColor =  Color.Lime; else Btn_E19.BackColor =  Color.Green;
            if ((D_inputs&0x80000) == 0x80000) Btn_E20.BackColor =  Color.Lime; else Btn_E20.BackColor =  Color.Green;
            if ((D_inputs&0x100000) == 0x100000) Btn_E21.BackColor =  Color.Lime; else Btn_E21.BackColor =  Color.Green;
            if ((D_inputs&0x200000) == 0x200000) Btn_E22.BackColor =  Color.Lime; else Btn_E22.BackColor =  Color.Green;
            if ((D_inputs&0x400000) == 0x400000) Btn_E23.BackColor =  Color.Lime; else Btn_E23.BackColor =  Color.Green;
            if ((D_inputs&0x800000) == 0x800000) Btn_E24.BackColor =  Color.Lime; else Btn_E24.BackColor =  Color.Green;
            if ((D_inputs&0x1000000) == 0x1000000) Btn_E25.BackColor =  Color.Lime; else Btn_E25.BackColor =  Color.Green;
            if ((D_inputs&0x2000000) == 0x2000000) Btn_E26.BackColor =  Color.Lime; else Btn_E26.BackColor =  Color.Green;
            if ((D_inputs&0x4000000) == 0x4000000) Btn_E27.BackColor =  Color.Lime; else Btn_E27.BackColor =  Color.Green;
            if ((D_inputs&0x8000000) == 0x8000000) Btn_E28.BackColor =  Color.Lime; else Btn_E28.BackColor =  Color.Green;
            if ((D_inputs&0x10000000) == 0x10000000) Btn_E29.BackColor =  Color.Lime; else Btn_E29.BackColor =  Color.Green;
            if ((D_inputs&0x20000000) == 0x20000000) Btn_E30.BackColor =  Color.Lime; else Btn_E30.BackColor =  Color.Green;
            if ((D_inputs&0x40000000) == 0x40000000) Btn_E31.BackColor =  Color.Lime; else Btn_E31.BackColor =  Color.Green;
            // With D_inputs a uint, the literal 0x80000000 is also uint, so this mask and
            // comparison stay unsigned.
            if ((D_inputs&0x80000000) == 0x80000000) Btn_E32.BackColor =  Color.Lime; else Btn_E32.BackColor =  Color.Green;





        }

        /// <summary>
        /// Closes module 1 when the window closes; it runs even if the open in Form1_Load failed,
        /// and its result is not checked.
        /// </summary>
        private void Form1_FormClosing(object sender, FormClosingEventArgs e)
        {
            TCUSB48IO.TCUSB48IO_Close(1);
        }

    }
}
