/*
 * Starts the application by running the monitor form.
 */
using System;
using System.Windows.Forms;

namespace HEM8500
{
    static class Program
    {
        /// <summary>
        /// WinForms needs a single-threaded apartment on the UI thread.
        /// </summary>
        [STAThread]
        static void Main()
        {
            // Application.Run blocks until the form closes.
            Application.Run(new Frm_Monitor());
        }
    }
}
