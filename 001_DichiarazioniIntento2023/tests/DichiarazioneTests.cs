/*
 * Tests the declaration form. Compilata fills a declaration free of anomalies for the first of two
 * companies. Campi turns every field's name and state into one string, so whole forms compare in
 * one assertion. The tests check that saving, switching company, reopening the archive and
 * deleting keep or restore those fields, and that each anomaly shows the warning until it is
 * corrected.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Xunit;

namespace DichiarazioniIntento2023.Tests
{
	public class DichiarazioneTests : Prova
	{
		// A window whose current company is ALFA SPA (BETA SRL is the other), with a declaration free of anomalies.
		internal static frmModello Compilata()
		{
			frmModello form = Apri();
			form.archivio.Aziende.Rows.Add(null, "ALFA SPA", "01234567890", "01234567890");
			form.archivio.Aziende.Rows.Add(null, "BETA SRL");
			form.ImpostaAzienda(form.archivio.Aziende.Rows[0]);
			form.txtNUMERO.EditValue = 7;
			form.txtDATAFIRMA.Text = "15/03/2023";
			form.txtDESCRIZIONEMERCE.Text = "Materie prime";
			// The amount is typed with Italian separators; after the reload the test expects it as
			// 1234.56m.
			form.txtIMPFINOACONCORRENZA.Text = "1.234,56";
			form.txtDESTCF.Text = "VRDLCU70B41F205X";
			form.txtDESTCOGNOME.Text = "VERDI";
			form.txtDESTNOME.Text = "LUCIA";
			form.optSessoF.Checked = true;
			return form;
		}

		/// <summary>
		/// Edits give their text, marked when disabled, and boxes and options give their state. Any
		/// other control gives its children's fields in order, so a container's own text is never
		/// compared.
		/// </summary>
		static string Campi(Control contenitore) => string.Join("|", contenitore.Controls.Cast<Control>().Select(c =>
			c is TextEdit ? c.Name + "=" + c.Text + (c.Enabled ? "" : " (disattivato)")
			: c is CheckBox casella ? c.Name + "=" + casella.Checked
			: c is RadioButton opzione ? c.Name + "=" + opzione.Checked
			: Campi(c)));

		[Fact]
		public void SalvaEUnaNuovaLetturaDellAziendaRestituisconoOgniCampo()
		{
			string iniziali = Campi(Apri());
			frmModello form = Compilata();
			// Each field gets six letters of its own name, such as "FIRMAS" for txtFIRMAST, so a
			// value written to the wrong column would show up in the comparison.
			foreach (TextEdit testo in new[] { form.txtFIRMAST, form.txtDATAIMPEGNO, form.txtFIRMASTINT, form.txtPROTOCOLLO1, form.txtPROTOCOLLO2,
				form.txtDESTPIVA, form.txtDESTDENOMINAZIONE })
				testo.Text = testo.Name.Substring(3, 6);
			form.txtIMPOPERAZIONE.EditValue = 99.5m;
			foreach (CheckEdit casella in form.Controls.Find("grpQA2", true)[0].Controls.OfType<CheckEdit>().Concat(new[] { form.chkFIRMA, form.chkINTEGRATIVA, form.chkDOGANA }))
				casella.Checked = !casella.Checked;
			// Leggi stores each pair as its checked option's position, so these give 2, 2, 1 and
			// 2.
			foreach (RadioButton opzione in new[] { form.optTIPO_IMPEGNO_2, form.optIMPORTAZIONI, form.optDicRif1, form.optTIPOPLAFON_2 })
				opzione.Checked = true;
			Assert.True(form.Salva());
			string salvati = Campi(form);
			Assert.Equal("1", form.lblID.Text);
			Assert.Equal(DateTime.Today.ToString("dd/MM/yyyy"), form.lblDATACREAZIONEMOD.Text);

			// BETA has no declaration, so the form takes the designer's values and must match a
			// fresh window, with ID "0".
			form.ImpostaAzienda(form.archivio.Aziende.Rows[1]);
			Assert.Equal(iniziali, Campi(form));
			Assert.Equal("0", form.lblID.Text);
			form.ImpostaAzienda(form.archivio.Aziende.Rows[0]);
			Assert.Equal(salvati, Campi(form));
			frmModello nuova = Apri();
			Assert.Equal(salvati, Campi(nuova));
			Assert.Equal(1234.56m, nuova.txtIMPFINOACONCORRENZA.EditValue);
			Assert.Equal("99,50", nuova.txtIMPOPERAZIONE.Text);
			// Scrivi's checking optDicRif1 raises CheckedChanged, which enables only the
			// operation's amount.
			Assert.True(nuova.txtIMPOPERAZIONE.Enabled);
			Assert.False(nuova.txtIMPFINOACONCORRENZA.Enabled);
			Assert.Equal("2023", nuova.lblANNODICHIARAZIONE.Text);
		}

		[Fact]
		public void OgniAnomaliaMostraLAvvisoEDopoLaCorrezioneLoNasconde()
		{
			frmModello form = Compilata();
			// The cases run in order, each starting from the previous repair. The fifth clears the
			// recipient's CF and repairs by ticking DOGANA, which skips the recipient checks; the
			// sixth unticks it, so the missing CF is an anomaly again.
			var casi = new (Action guasta, Action ripara)[]
			{
				(() => form.txtDATAFIRMA.Text = "31/02/2023", () => form.txtDATAFIRMA.Text = "28/02/2023"),
				(() => form.txtDESCRIZIONEMERCE.Text = " ", () => form.txtDESCRIZIONEMERCE.Text = "Semilavorati"),
				(() => form.txtIMPFINOACONCORRENZA.EditValue = 0m, () => form.txtIMPFINOACONCORRENZA.EditValue = 10m),
				(() => form.optDicRif1.Checked = true, () => form.txtIMPOPERAZIONE.EditValue = 5m),
				(() => form.txtDESTCF.Text = "", () => form.chkDOGANA.Checked = true),
				(() => form.chkDOGANA.Checked = false, () => form.txtDESTCF.Text = "VRDLCU70B41F205X"),
				(() => form.txtDESTNOME.Text = "", () => form.txtDESTNOME.Text = "LUCIA"),
				(() => form.optSessoF.Checked = false, () => form.optSessoM.Checked = true),
				(() => form.txtDESTCF.Text = "01234567890", () => form.txtDESTDENOMINAZIONE.Text = "GAMMA SNC"),
				(() => form.chkINTEGRATIVA.Checked = true, () => { form.txtPROTOCOLLO1.Text = "12345678901234567"; form.txtPROTOCOLLO2.Text = "123456"; }),
				(() => form.txtPROTOCOLLO2.Text = "12345", () => form.txtPROTOCOLLO2.Text = "654321"),
			};
			Assert.True(form.Salva());
			Assert.False(form.lblAnomalia.Visible);
			foreach (var (guasta, ripara) in casi)
			{
				guasta();
				form.Salva();
				Assert.True(form.lblAnomalia.Visible);
				ripara();
				form.Salva();
				Assert.False(form.lblAnomalia.Visible);
			}

			// With no company, Salva returns false. Every earlier save updated the same row, so
			// the archive still holds one declaration.
			form.ImpostaAzienda(null);
			Assert.False(form.Salva());
			Assert.Contains("Nessuna azienda selezionata", form.Anomalie());
			Assert.Single(form.archivio.Dichiarazioni.Rows);
		}

		[Fact]
		public void EliminaTogliendoLaDichiarazioneDallArchivioRiportaIlModuloAiValoriIniziali()
		{
			string iniziali = Campi(Apri());
			frmModello form = Compilata();
			form.Salva();
			form.Elimina();

			Assert.Equal(iniziali, Campi(form));
			Assert.Equal("0", form.lblID.Text);
			Assert.Empty(Apri().archivio.Dichiarazioni.Rows);
		}
	}
}
