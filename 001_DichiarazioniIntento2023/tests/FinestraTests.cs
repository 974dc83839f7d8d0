/*
 * Shows the main window and checks that it is visible with exactly three tab pages, compared by
 * caption and in order; parallel test runs are turned off for the whole assembly.
 */
using System.Linq;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace DichiarazioniIntento2023.Tests
{
	public class FinestraTests
	{
		[Fact]
		public void LaFinestraSiApreConLeSueTreSchede()
		{
			using (var form = new frmModello())
			{
				form.Show();
				Assert.True(form.Visible);
				Assert.Equal(new[] { "Dati generali e anagrafici dichiarazione", "Dichiarazione", "Quadro A - Plafond" },
					form.tabModello.TabPages.Cast<System.Windows.Forms.TabPage>().Select(p => p.Text));
			}
		}
	}
}
