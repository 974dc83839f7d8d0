using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;

namespace DichiarazioniIntento2023.Tests
{
	// Each test gets a new archive folder; its windows are shown as the program shows them.
	public abstract class Prova : IDisposable
	{
		Timer timer;

		protected Prova() { Archivio.Cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()); }

		protected static frmModello Apri()
		{
			var form = new frmModello();
			form.Show();
			return form;
		}

		// Clicks a ribbon button as the user does.
		protected static void Clicca(frmModello form, string caption)
			=> ((ToolStrip)form.RibbonControl).Items.Cast<ToolStripItem>().First(i => i.Text == caption).PerformClick();

		// Answers the window that a click opens, once it shows.
		protected void Rispondi<T>(Action<T> risposta) where T : Form
		{
			timer = new Timer { Interval = 50 };
			timer.Tick += (sender, e) =>
			{
				T finestra = Application.OpenForms.OfType<T>().FirstOrDefault(f => f.Modal);
				if (finestra == null)
					return;
				timer.Dispose();
				risposta(finestra);
			};
			timer.Start();
		}

		protected static void Scegli(frmElenco elenco, int riga)
		{
			elenco.Griglia.CurrentCell = elenco.Griglia.Rows[riga].Cells[1];
			elenco.cmdOK.PerformClick();
		}

		public void Dispose()
		{
			timer?.Dispose();
			foreach (Form form in Application.OpenForms.Cast<Form>().ToList())
				form.Dispose();
			if (Directory.Exists(Archivio.Cartella))
				Directory.Delete(Archivio.Cartella, true);
		}
	}
}
