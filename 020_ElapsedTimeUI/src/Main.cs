/*
 * Starts the unit setup and runs NormalForm only when the setup reports normal operation, then
 * ends the setup whatever the result.
 */
using System;
using System.Windows.Forms;
using ProcItemForm;

namespace ElapsedTime_UI
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            switch (Initialize.BeginSetupUnit())
            {
                case Initialize.operateNormal:
                    Application.Run(new NormalForm());
                    break;
            }
            Initialize.EndSetupUnit();
        }
    }
}
