using System;
using System.Windows.Forms;
using ProcItemForm;
namespace CameraSwitch_UI
{
	static class MainModule
	{
		[STAThread]
		static void Main()
		{
			switch (Initialize.BeginSetupUnit())
			{
				case 0: // The unit is set up in normal mode.
					Application.Run(new NormalForm());
					break;
				case 1: // Nonstop adjustment: this part has no NonstopForm.
					break;
			}
			// Runs for every result, after the form closes when one opened.
			Initialize.EndSetupUnit();
		}
	}
}
