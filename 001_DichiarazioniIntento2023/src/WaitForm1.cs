/*
 * A wait form filled by one centered label reading "Attendere..."; the base WaitForm makes it
 * borderless.
 */
using System.Windows.Forms;

namespace DichiarazioniIntento2023
{
	public class WaitForm1 : DevExpress.XtraWaitForm.WaitForm
	{
		public WaitForm1()
		{
			Controls.Add(new Label { Text = "Attendere...", Dock = DockStyle.Fill, TextAlign = System.Drawing.ContentAlignment.MiddleCenter });
		}
	}
}
