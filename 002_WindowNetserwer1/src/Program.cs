/*
 * Starts the Windows Forms message loop with Form1 as its main window.
 */
using System;

namespace WindowNetserwer1
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            global::System.Windows.Forms.Application.Run(new Form1());
        }
    }
}
