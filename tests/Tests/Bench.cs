using System;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using Test_TCUSB48IO;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Tests
{
    /// <summary>The simulated board and the forms' private parts, as the tests reach them.</summary>
    static class Bench
    {
        public const uint Serial = 1234;
        const BindingFlags Private = BindingFlags.NonPublic | BindingFlags.Instance;

        /// <summary>Connects the board, opens module 1 and leaves every output and input at 0.</summary>
        public static void Reset(string wdgMs = null)
        {
            Environment.SetEnvironmentVariable("TCUSB48IO_SERIAL", Serial.ToString());
            Environment.SetEnvironmentVariable("TCUSB48IO_WDG_MS", wdgMs);
            uint serial = 0;
            TCUSB48IOx64.TCUSB48IO_OpenN(1, ref serial);
            TCUSB48IOx64.TCUSB48IO_WdgStop(1);
            TCUSB48IOx64.TCUSB48IO_Output(1, 0);
            TCUSB48IOx64.TCUSB48IO_Refresh(1);
        }

        /// <summary>The inputs of the board's last sample: a handler's own Refresh took it.</summary>
        public static uint Inputs()
        {
            uint inputs = 0;
            Assert.Equal(0, TCUSB48IOx64.TCUSB48IO_Input(1, ref inputs));
            return inputs;
        }

        public static byte Count(int input)
        {
            byte count = 0;
            TCUSB48IOx64.TCUSB48IO_Counter(1, input, ref count);
            return count;
        }

        public static T Shown<T>(T form) where T : Form
        {
            form.Show();
            Application.DoEvents();
            return form;
        }

        public static bool IsGreen(PictureBox shape)
        {
            return ((Bitmap)shape.Image).GetPixel(25, 25).ToArgb() == Color.Lime.ToArgb();
        }

        public static T Get<T>(Form form, string field)
        {
            return (T)form.GetType().GetField(field, Private).GetValue(form);
        }

        public static void Click(Form form, string button)
        {
            Get<Button>(form, button).PerformClick();
        }

        public static void Tick(Form form)
        {
            form.GetType().GetMethod("timer1_Tick", Private).Invoke(form, new object[] { form, EventArgs.Empty });
        }

        /// <summary>Runs the action, closes the message box it shows and returns that box's text.</summary>
        public static string MessageOf(Action action)
        {
            string text = null;
            var timer = new Timer { Interval = 200 };
            timer.Tick += (s, e) =>
            {
                foreach (Form open in Application.OpenForms)
                {
                    if (open.GetType().Name == "MessageBoxForm")
                    {
                        // Mono's message box keeps its text in this field.
                        text = (string)open.GetType().GetField("msgbox_text", Private).GetValue(open);
                        timer.Stop();
                        open.Close();
                        return;
                    }
                }
            };
            timer.Start();
            action();
            timer.Stop();
            return text;
        }
    }
}
