using System.Windows.Forms;

namespace DichiarazioniIntento2023
{
	static class Program
	{
		static void Main() => Application.Run(new frmModello());
	}
}
