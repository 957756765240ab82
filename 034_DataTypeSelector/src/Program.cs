/*
 * Runs the data type selector form as the application's main window.
 */
using System;
using System.Windows.Forms;

namespace DataTypeSelector {
    static class Program {
        [STAThread]
        static void Main() {
            Application.Run(new frmDataTypeSelector());
        }
    }
}
