/*
 * Runs frmModello as the main window on a single-threaded apartment thread.
 */
using System;
using System.Windows.Forms;

namespace DichiarazioniIntento2023
{
	static class Program
	{
		[STAThread]
		static void Main() => Application.Run(new frmModello());
	}
}
