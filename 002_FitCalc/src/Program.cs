/*
 * Starts the address calculator dialog on a single-threaded apartment thread.
 */
using System;
using System.Windows.Forms;

namespace FitCalc
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.Run(new IDD_FITCALC_DIALOG());
        }
    }
}
