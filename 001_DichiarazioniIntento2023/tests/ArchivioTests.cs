/*
 * Checks the company and recipient lists against the archive. Each test hands Rispondi what to do
 * in the frmElenco that the next click opens, then checks the form's labels, the tables, or a
 * second window that reads the saved file back.
 */
using System.Linq;
using Xunit;

namespace DichiarazioniIntento2023.Tests
{
	public class ArchivioTests : Prova
	{
		[Fact]
		public void LAziendaSceltaRiempieLeEtichetteELaBarraDiStato()
		{
			frmModello form = Apri();
			Rispondi<frmElenco>(elenco =>
			{
				// Cells follow the table's columns: ID, then Denominazione, CF, PIVA. ID stays
				// null because Riporta skips the read-only column and the table numbers the new
				// row itself.
				elenco.Griglia.Rows.Add(null, "ALFA SPA", "01234567890");
				elenco.Griglia.Rows.Add(null, "BETA SRL", "RSSMRA80A01H501U", "09876543210");
				Scegli(elenco, 1);
			});
			Clicca(form, "Aziende");

			Assert.Equal("BETA SRL", form.lblDenominazione.Text);
			Assert.Equal("RSSMRA80A01H501U", form.lblCF.Text);
			Assert.Equal("09876543210", form.lblPIVA.Text);
			Assert.Equal("BETA SRL", form.RibbonStatusBar.Items[0].Text);
		}

		[Fact]
		public void IlDestinatarioSceltoRiempieICampiDelDestinatario()
		{
			frmModello form = Apri();
			form.archivio.Destinatari.Rows.Add(null, "VRDLCU70B41F205X", "", "VERDI", "LUCIA", "F", "");
			Rispondi<frmElenco>(elenco => Scegli(elenco, 0));
			// PerformClick raises Click only when the button can be selected, so the page holding
			// it is shown first.
			form.tabModello.SelectedPage = form.UiTabPageDichiarazione;
			form.cmdHelp.PerformClick();

			Assert.Equal(new[] { "VRDLCU70B41F205X", "VERDI", "LUCIA" }, new[] { form.txtDESTCF.Text, form.txtDESTCOGNOME.Text, form.txtDESTNOME.Text });
			Assert.True(form.optSessoF.Checked);
			Assert.False(form.optSessoM.Checked);
		}

		[Fact]
		public void QuelloCheESalvatoERilettoDaUnaNuovaFinestra()
		{
			frmModello form = Apri();
			foreach (string nome in new[] { "ALFA SPA", "BETA SRL", "DELTA SRL" })
				form.archivio.Aziende.Rows.Add(null, nome);
			Rispondi<frmElenco>(elenco =>
			{
				// Removing BETA moves DELTA to grid index 1. On OK, Riporta deletes BETA from the
				// table and Elenco saves the archive.
				elenco.Griglia.Rows.RemoveAt(1);
				Scegli(elenco, 1);
			});
			Clicca(form, "Aziende");
			Assert.Equal("DELTA SRL", form.lblDenominazione.Text);
			Rispondi<frmElenco>(elenco =>
			{
				elenco.Griglia.Rows.Add(null, "01234567890", "01234567890", "", "", "", "GAMMA SNC");
				elenco.cmdOK.PerformClick();
			});
			Clicca(form, "Anagrafica destinatari");

			frmModello nuova = Apri();
			Assert.Equal("ALFA SPA", nuova.lblDenominazione.Text);
			Assert.Equal(new object[] { "ALFA SPA", "DELTA SRL" }, nuova.archivio.Aziende.Select().Select(r => r["Denominazione"]));
			Assert.Equal("GAMMA SNC", nuova.archivio.Destinatari.Rows[0]["DENOMINAZIONE"]);
			// DELTA keeps ID 3 through the reload, and the loaded IDs move the counter past them,
			// so the next company gets 4 rather than BETA's freed 2.
			Assert.Equal(4, nuova.archivio.Aziende.Rows.Add(null, "EPSILON SRL")["ID"]);
		}

		[Fact]
		public void LaDichiarazioneDellAziendaEliminataNonPassaAChiNePrendeLID()
		{
			frmModello form = Apri();
			form.archivio.Aziende.Rows.Add(null, "ALFA SPA");
			form.ImpostaAzienda(form.archivio.Aziende.Rows.Add(null, "BETA SRL"));
			form.txtDESCRIZIONEMERCE.Text = "Semilavorati";
			form.Salva();
			Rispondi<frmElenco>(elenco =>
			{
				elenco.Griglia.Rows.RemoveAt(1);
				Scegli(elenco, 0);
			});
			Clicca(form, "Aziende");

			frmModello nuova = Apri();
			nuova.ImpostaAzienda(nuova.archivio.Aziende.Rows.Add(null, "GAMMA SNC"));
			// Only ALFA (ID 1) was saved, so GAMMA gets 2, BETA's old ID. The empty description
			// shows that BETA's declaration was deleted with it by the RowDeleting handler.
			Assert.Equal(2, nuova.azienda["ID"]);
			Assert.Equal("", nuova.txtDESCRIZIONEMERCE.Text);
		}

		[Fact]
		public void AnnullaNonCambiaNulla()
		{
			frmModello form = Apri();
			form.archivio.Aziende.Rows.Add(null, "ALFA SPA");
			form.archivio.Salva();
			Rispondi<frmElenco>(elenco =>
			{
				elenco.Griglia.Rows[0].Cells[1].Value = "CAMBIATA";
				elenco.Griglia.Rows.Add(null, "BETA SRL");
				elenco.cmdAnnulla.PerformClick();
			});
			Clicca(form, "Aziende");

			// Annulla skips Riporta and the save, so neither the table nor the file changes.
			Assert.Single(form.archivio.Aziende.Rows);
			Assert.Equal("ALFA SPA", form.archivio.Aziende.Rows[0]["Denominazione"]);
			Assert.Equal("ALFA SPA", Apri().archivio.Aziende.Rows[0]["Denominazione"]);
		}
	}
}
