/*
 * Checks the Form_48IO test panel against the simulated board: its open, output, timer and
 * watchdog buttons, and the input shapes and counters that a timer tick fills. xUnit builds a new
 * instance for each test, so the constructor resets module 1 with a 500 ms watchdog delay and
 * shows a fresh form, and Dispose releases that form.
 */
using System;
using System.Threading;
using System.Windows.Forms;
using Test_TCUSB48IO;
using Xunit;

namespace Tests
{
    public class TestPanelTests : IDisposable
    {
        readonly Form_48IO form;

        public TestPanelTests()
        {
            Bench.Reset("500");
            form = Bench.Shown(new Form_48IO());
        }

        public void Dispose()
        {
            form.Dispose();
        }

        /// <summary>
        /// Input names use two digits, so input 3 is "03".
        /// </summary>
        PictureBox Shape(string input)
        {
            return Bench.Get<PictureBox>(form, "Shape_I" + input);
        }

        [Fact]
        public void OpenShowsTheSerialOrKeepsTheTextWithNoBoard()
        {
            var number = Bench.Get<TextBox>(form, "txt_num");
            number.Text = "none";
            // Without the serial variable no board is found, and the panel leaves the text as it
            // was.
            Environment.SetEnvironmentVariable("TCUSB48IO_SERIAL", null);
            Bench.Click(form, "btn_open");
            Assert.Equal("none", number.Text);

            Environment.SetEnvironmentVariable("TCUSB48IO_SERIAL", Bench.Serial.ToString());
            Bench.Click(form, "btn_open");
            Assert.Equal("1234", number.Text);
        }

        [Fact]
        public void OutputButtonTogglesItsOutput()
        {
            Bench.Click(form, "btn_O03");
            // 0x40004 sets bits 2 and 18, so output 3 shows on input 3 and on input 19.
            Assert.Equal(0x40004u, Bench.Inputs());
            Bench.Click(form, "btn_O03");
            Assert.Equal(0u, Bench.Inputs());
        }

        [Fact]
        public void TimerButtonTogglesPollingAndATickShowsInputsAndCounters()
        {
            var timer = Bench.Get<System.Windows.Forms.Timer>(form, "timer1");
            Bench.Click(form, "btn_timer_onoff");
            Assert.True(timer.Enabled);
            // The label names what the next click will do, so it reads TIMER OFF while polling.
            Assert.Equal("TIMER OFF", Bench.Get<Button>(form, "btn_timer_onoff").Text);
            Bench.Click(form, "btn_timer_onoff");
            Assert.False(timer.Enabled);
            Assert.Equal("TIMER ON", Bench.Get<Button>(form, "btn_timer_onoff").Text);

            byte before = Bench.Count(3);
            Bench.Click(form, "btn_O03");
            Bench.Tick(form);
            Assert.True(Bench.IsGreen(Shape("03")));
            Assert.True(Bench.IsGreen(Shape("19")));
            Assert.False(Bench.IsGreen(Shape("01")));
            Assert.Equal(Convert.ToString((byte)(before + 1)), Bench.Get<TextBox>(form, "Counter_I03").Text);
        }

        [Fact]
        public void WatchdogDropsTheOutputsOnlyWhileOn()
        {
            Bench.Click(form, "btn_O03");
            // Two clicks turn the watchdog on and then off again, so waiting three times the 500
            // ms delay must leave output 3 on.
            Bench.Click(form, "btn_wdg_onoff");
            Bench.Click(form, "btn_wdg_onoff");
            Thread.Sleep(1500);
            Bench.Tick(form);
            Assert.True(Bench.IsGreen(Shape("03")));

            Bench.Click(form, "btn_wdg_onoff");
            Assert.Equal("WDG OFF", Bench.Get<Button>(form, "btn_wdg_onoff").Text);
            // With the watchdog on, 1500 ms without a rearm passes the 500 ms delay, so output 3
            // reads off at the next tick.
            Thread.Sleep(1500);
            Bench.Tick(form);
            Assert.False(Bench.IsGreen(Shape("03")));
        }

        [Fact]
        public void RearmKeepsTheOutputsPastTheDelay()
        {
            Environment.SetEnvironmentVariable("TCUSB48IO_WDG_MS", "3000");
            Bench.Click(form, "btn_O03");
            Bench.Click(form, "btn_wdg_onoff");
            // Each 1800 ms wait is shorter than the 3000 ms delay, but the two together are
            // longer, so output 3 stays on only if the rearm restarts the count.
            Thread.Sleep(1800);
            Bench.Click(form, "btn_wdg_rearm");
            Thread.Sleep(1800);
            Bench.Tick(form);
            Assert.True(Bench.IsGreen(Shape("03")));
        }
    }
}
