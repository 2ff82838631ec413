/*
 * A WinForms test panel for a USB I/O board: OPEN shows the serial number the driver reports, the
 * sixteen relay buttons toggle outputs, and a timer, when switched on, polls 32 inputs and their
 * counters into the group boxes. Every driver call passes 1 as its first argument. Output state is
 * kept only in Etat_Sortie, indexed by each relay button's Tag. The timer and watchdog buttons
 * track their own on/off state through timer1.Enabled and the button text.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;



namespace Test_TCUSB48IO
{
    public partial class Form_48IO : Form
    {
        
        // Déclarations des variables
        int[] Etat_Sortie = new int[17];


        public Form_48IO()
        {
            InitializeComponent();
        }

        private void Form_48IO_Load(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// The driver fills num through the ref argument. The text box is updated only when the
        /// return code is 0; on any other code it keeps its previous text.
        /// </summary>
        private void btn_open_Click(object sender, EventArgs e)
        {
        	uint num = 0;
            int ret = 0;
			ret = TCUSB48IOx64.TCUSB48IO_OpenN(1, ref num);
			
            if (ret == 0)
            {
                txt_num.Text = Convert.ToString(num);
            }
        }

        /// <summary>
        /// Tags run from "1" to "16", so Etat_Sortie has 17 slots and slot 0 stays unused. XOR with
        /// 1 flips 0 to 1 and back: the first click on Tag "3" sets Etat_Sortie[3] to 1. The state
        /// is never read back from the board, so every output is taken as 0 at startup.
        /// </summary>
        private void btn_O_Click(object sender, EventArgs e)
        {
           
            // Toogle etat
            int Pin = Convert.ToInt32((sender as Button).Tag);
            Etat_Sortie[Pin] = ((Etat_Sortie[Pin] ^ 1)); 

			TCUSB48IOx64.TCUSB48IO_BitOutput(1, Pin, Etat_Sortie[Pin]);
			TCUSB48IOx64.TCUSB48IO_Refresh(1);
        }

       
        /// <summary>
        /// The arrays have 33 slots so that indices 1 to 32 line up with the controls I01 to I32;
        /// slot 0 is never used.
        /// </summary>
        void timer1_Tick(object sender, EventArgs e)
        {
            uint temp_input = 0;
        	Image[] Shape_Etat = new Image[33];
            byte[] Counter = new byte[33];
            Byte i;
            bool shif=false;
           
            //Get input values et refresh automatique des sorties
            TCUSB48IOx64.TCUSB48IO_Refresh(1);
            TCUSB48IOx64.TCUSB48IO_Input(1, ref temp_input);

            // Get Counter Value
            i = 1;
            for (i = 1; i < 33; i++)
            {

                // Each counter is read into a byte, so the text box shows values from 0 to 255.
                TCUSB48IOx64.TCUSB48IO_Counter(1, i, ref Counter[i]);

                // Input i is bit i-1 of temp_input. For example, temp_input = 5 (binary 101) makes
                // inputs 1 and 3 green and the rest red.
                shif = ((temp_input & ((long)1 << (i - 1))) > 0);
                if (shif)
                {
                    Shape_Etat[i] = DemoTCUSB48IO.Properties.Resources.vert5050;
                }
                else
                {
                    Shape_Etat[i] = DemoTCUSB48IO.Properties.Resources.rouge5050;
                }
            }
            
            //Refresh images et valeurs du counter
            Counter_I01.Text = Convert.ToString(Counter[1]);
            Counter_I02.Text = Convert.ToString(Counter[2]);
            Counter_I03.Text = Convert.ToString(Counter[3]);
            Counter_I04.Text = Convert.ToString(Counter[4]);
            Counter_I05.Text = Convert.ToString(Counter[5]);
            Counter_I06.Text = Convert.ToString(Counter[6]);
            Counter_I07.Text = Convert.ToString(Counter[7]);
            Counter_I08.Text = Convert.ToString(Counter[8]);
            Counter_I09.Text = Convert.ToString(Counter[9]);

            Counter_I10.Text = Convert.ToString(Counter[10]);
            Counter_I11.Text = Convert.ToString(Counter[11]);
            Counter_I12.Text = Convert.ToString(Counter[12]);
            Counter_I13.Text = Convert.ToString(Counter[13]);
            Counter_I14.Text = Convert.ToString(Counter[14]);
            Counter_I15.Text = Convert.ToString(Counter[15]);
            Counter_I16.Text = Convert.ToString(Counter[16]);
            Counter_I17.Text = Convert.ToString(Counter[17]);
            Counter_I18.Text = Convert.ToString(Counter[18]);
            Counter_I19.Text = Convert.ToString(Counter[19]);

            Counter_I20.Text = Convert.ToString(Counter[20]);
            Counter_I21.Text = Convert.ToString(Counter[21]);
            Counter_I22.Text = Convert.ToString(Counter[22]);
            Counter_I23.Text = Convert.ToString(Counter[23]);
            Counter_I24.Text = Convert.ToString(Counter[24]);
            Counter_I25.Text = Convert.ToString(Counter[25]);
            Counter_I26.Text = Convert.ToString(Counter[26]);
            Counter_I27.Text = Convert.ToString(Counter[27]);
            Counter_I28.Text = Convert.ToString(Counter[28]);
            Counter_I29.Text = Convert.ToString(Counter[29]);

            Counter_I30.Text = Convert.ToString(Counter[30]);
            Counter_I31.Text = Convert.ToString(Counter[31]);
            Counter_I32.Text = Convert.ToString(Counter[32]);

            // Refresh shapes
            Shape_I01.Image  =Shape_Etat[1];
            Shape_I02.Image = Shape_Etat[2];
            Shape_I03.Image = Shape_Etat[3];
            Shape_I04.Image = Shape_Etat[4];
            Shape_I05.Image = Shape_Etat[5];
            Shape_I06.Image = Shape_Etat[6];
            Shape_I07.Image = Shape_Etat[7];
            Shape_I08.Image = Shape_Etat[8];
            Shape_I09.Image = Shape_Etat[9];

            Shape_I10.Image = Shape_Etat[10];
            Shape_I11.Image = Shape_Etat[11];
            Shape_I12.Image = Shape_Etat[12];
            Shape_I13.Image = Shape_Etat[13];
            Shape_I14.Image = Shape_Etat[14];
            Shape_I15.Image= Shape_Etat[15];
            Shape_I16.Image = Shape_Etat[16];
            Shape_I17.Image = Shape_Etat[17];
            Shape_I18.Image = Shape_Etat[18];
            Shape_I19.Image= Shape_Etat[19];

            Shape_I20.Image = Shape_Etat[20];
            Shape_I21.Image = Shape_Etat[21];
            Shape_I22.Image = Shape_Etat[22];
            Shape_I23.Image = Shape_Etat[23];
            Shape_I24.Image = Shape_Etat[24];
            Shape_I25.Image = Shape_Etat[25];
            Shape_I26.Image = Shape_Etat[26];
            Shape_I27.Image = Shape_Etat[27];
            Shape_I28.Image = Shape_Etat[28];
            Shape_I29.Image = Shape_Etat[29];

            Shape_I30.Image = Shape_Etat[30];
            Shape_I31.Image = Shape_Etat[31];
            Shape_I32.Image = Shape_Etat[32];
        }

        private void btn_wdg_onoff_Click(object sender, EventArgs e)
        {
            // The button text is the only record of the watchdog state. "WDG OFF" does not contain
            // "WDG ON", so the next click takes the stop branch.
            if (btn_wdg_onoff.Text.Contains("WDG ON"))
            {
                // Start WDG
                TCUSB48IOx64.TCUSB48IO_WdgRun(1);
                btn_wdg_onoff.Text = "WDG OFF";
            }
            else
             {
                // Stop WDG
                TCUSB48IOx64.TCUSB48IO_WdgStop(1);
                btn_wdg_onoff.Text = "WDG ON";
            }

              
            
        }

        /// <summary>
        /// This sends a rearm to the board without reading or changing the ON/OFF text.
        /// </summary>
        private void btn_wdg_rearm_Click(object sender, EventArgs e)
        {
            // Rearm WDG
            TCUSB48IOx64.TCUSB48IO_WdgRearm(1);
        }

        private void btn_timer_onoff_Click(object sender, EventArgs e)
        {
            // The designer sets neither Enabled nor Interval, so the timer starts stopped and
            // ticks every 100 ms (the WinForms default) once it is started. The button text names
            // the action the next click will take.
            if (timer1.Enabled == true)
            {
                btn_timer_onoff.Text = "TIMER ON";
                timer1.Enabled = false;
            }
            else
            {
                btn_timer_onoff.Text = "TIMER OFF";
                    timer1.Enabled = true;
            }
        }
    }
}
