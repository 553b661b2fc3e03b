using System;
using System.Windows.Forms;

namespace MirrorModulePairUtility
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			Application.Run(new frmListDevices());
		}
	}
}
