/*
 * Drives the two C# demo forms against the simulated module 1 and checks the board, button colours
 * and texts through the forms' private fields. Each test first calls Bench.Reset, so the module
 * starts open with every output at 0. Theories run once per type in Demos, so both demos must use
 * the same control names.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Test_TCUSB48IO;
using Xunit;

namespace Tests
{
    /// <summary>The two C# demos share their S and E buttons and their handlers' steps.</summary>
    public class DemoTests
    {
        /// <summary>
        /// Each row passes one form type to the theories, and Activator needs each type to have a
        /// parameterless constructor.
        /// </summary>
        public static readonly object[][] Demos =
        {
            new object[] { typeof(WindowsFormsApplication1.Form1) },
            new object[] { typeof(DemoTCUSB48IO.Form1) },
        };

        /// <summary>
        /// The board is reset before the form is built, so its load code finds module 1 open with
        /// every output at 0.
        /// </summary>
        static Form Demo(Type type)
        {
            Bench.Reset();
            return Bench.Shown((Form)Activator.CreateInstance(type));
        }

        /// <summary>
        /// The assertions treat Lime as a lit button and Green as an unlit one.
        /// </summary>
        static Color Colour(Form form, string button)
        {
            return Bench.Get<Button>(form, button).BackColor;
        }

        [Fact]
        public void LoadOpensTheModuleAndShowsTheSerial()
        {
            Bench.Reset();
            // Module 1 is closed first, so the form's load has to open it; a Refresh that returns
            // 0 then shows that it did.
            TCUSB48IOx64.TCUSB48IO_Close(1);
            using (var form = Bench.Shown(new WindowsFormsApplication1.Form1()))
            {
                Assert.Equal(0, TCUSB48IOx64.TCUSB48IO_Refresh(1));
                Assert.Equal("1234", Bench.Get<TextBox>(form, "Txt_serie").Text);
            }
        }

        [Fact]
        public void LoadWithNoBoardShowsCode3()
        {
            Bench.Reset();
            // With the serial cleared there is no board to find; the form reports this in a
            // message box, which MessageOf closes.
            Environment.SetEnvironmentVariable("TCUSB48IO_SERIAL", null);
            TCUSB48IOx64.TCUSB48IO_Close(1);
            Form form = null;
            Assert.Equal("Pas de module TC/USB-48IO détecté",
                Bench.MessageOf(() => form = Bench.Shown(new WindowsFormsApplication1.Form1())));
            // The form is assigned inside the lambda rather than in a using block, so it is
            // disposed by hand.
            form.Dispose();
        }

        [Fact]
        public void OpenButtonOpensTheBoardAndShowsItsSerial()
        {
            Bench.Reset();
            TCUSB48IOx64.TCUSB48IO_Close(1);
            using (var form = Bench.Shown(new DemoTCUSB48IO.Form1()))
            {
                Bench.Get<TextBox>(form, "Txt_serie").Text = "0";
                Bench.Click(form, "buttonOpen");
                Assert.Equal(0, TCUSB48IOx64.TCUSB48IO_Refresh(1));
                // The text "0" is replaced by the board's serial padded to eight digits, so 1234
                // becomes 00001234.
                Assert.Equal("00001234", Bench.Get<TextBox>(form, "Txt_serie").Text);
                Assert.False(Bench.Get<Button>(form, "buttonOpen").Enabled);
                Assert.True(Bench.Get<System.Windows.Forms.Timer>(form, "timer1").Enabled);
            }
        }

        [Fact]
        public void OpenButtonWithNoNumberOrAWrongSerialSaysSo()
        {
            Bench.Reset();
            // There is no using block because the second wrong serial closes and disposes the form
            // itself.
            var form = Bench.Shown(new DemoTCUSB48IO.Form1());
            // No number: the form stays open for another try.
            Bench.Get<TextBox>(form, "Txt_serie").Text = "";
            Assert.Equal("Numero de serie incorrect", Bench.MessageOf(() => Bench.Click(form, "buttonOpen")));
            Assert.False(form.IsDisposed);
            // A serial that is not the board's: the form closes.
            Bench.Get<TextBox>(form, "Txt_serie").Text = "99";
            Assert.Equal("Numero de serie incorrect", Bench.MessageOf(() => Bench.Click(form, "buttonOpen")));
            Assert.True(form.IsDisposed);
        }

        [Theory, MemberData(nameof(Demos))]
        public void SButtonsToggleTheirOutputAndColour(Type type)
        {
            using (var form = Demo(type))
            {
                Bench.Click(form, "Btn_S1");
                Bench.Click(form, "Btn_S3");
                // 0x00050005 sets bits 0, 2, 16 and 18, so outputs 1 and 3 each show on their own
                // input and on the input 16 higher.
                Assert.Equal(0x00050005u, Bench.Inputs());
                Assert.Equal(Color.Lime, Colour(form, "Btn_S1"));
                Assert.Equal(Color.Lime, Colour(form, "Btn_S3"));
                Bench.Click(form, "Btn_S1");
                Assert.Equal(0x00040004u, Bench.Inputs());
                Assert.Equal(Color.Green, Colour(form, "Btn_S1"));
            }
        }

        [Theory, MemberData(nameof(Demos))]
        public void TickShowsInputsAndCounters(Type type)
        {
            using (var form = Demo(type))
            {
                byte before = Bench.Count(3);
                Bench.Click(form, "Btn_S3");
                Bench.Click(form, "Btn_S16");
                Bench.Tick(form);
                foreach (var lit in new[] { "Btn_E3", "Btn_E16", "Btn_E19", "Btn_E32" })
                    Assert.Equal(Color.Lime, Colour(form, lit));
                Assert.Equal(Color.Green, Colour(form, "Btn_E1"));
                // The counter of input 3 should rise by one when S3 switches on; the byte cast
                // wraps, so a count of 255 before expects "0".
                Assert.Equal(Convert.ToString((byte)(before + 1)), Bench.Get<TextBox>(form, "Txt_E3").Text);
            }
        }

        [Theory, MemberData(nameof(Demos))]
        public void ClosingClosesTheModule(Type type)
        {
            Demo(type).Close();
            // Refresh returns 4 once the form's closing has closed module 1; it returned 0 while
            // the module was open.
            Assert.Equal(4, TCUSB48IOx64.TCUSB48IO_Refresh(1));
        }
    }
}
