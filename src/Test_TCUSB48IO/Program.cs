/*
 * Runs Form_48IO as the main window on an STA thread.
 */
using System;
using System.Windows.Forms;

namespace Test_TCUSB48IO
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.Run(new Form_48IO());
        }
    }
}
