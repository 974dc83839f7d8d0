using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.XtraBars;
using DevExpress.XtraEditors;

namespace DichiarazioniIntento2023
{
	public partial class frmModello
	{
		internal readonly Archivio archivio = new Archivio();
		internal DataRow azienda;
		// The designer's values of the declaration's fields, given to a company with no declaration.
		readonly DataRow predefinita;
		// The option pairs, each kept as the number of its checked option, the sex as its letter.
		readonly Dictionary<string, RadioButton[]> opzioni;

		public frmModello()
		{
			InitializeComponent();
			lblANNODICHIARAZIONE.Text = "2023";
			opzioni = new Dictionary<string, RadioButton[]>
			{
				["TIPO_IMPEGNO"] = new[] { optTIPO_IMPEGNO_1, optTIPO_IMPEGNO_2 },
				["IMPORTAZIONI"] = new[] { optACQUISTI, optIMPORTAZIONI },
				["DICRIF"] = new[] { optDicRif1, optDicRif2 },
				["DESTSESSO"] = new[] { optSessoM, optSessoF },
				["TIPOPLAFON"] = new[] { optTIPOPLAFON_1, optTIPOPLAFON_2 },
			};
			predefinita = archivio.Dichiarazioni.Clone().NewRow();
			Leggi(predefinita);
			BarButtonItemAziende.ItemClick += BarButtonItemAziende_ItemClick;
			BarButtonItemAnagrafiche.ItemClick += BarButtonItemAnagrafiche_ItemClick;
			BarButtonItemSalva.ItemClick += BarButtonItemSalva_ItemClick;
			BarButtonItemElimina.ItemClick += BarButtonItemElimina_ItemClick;
			BarButtonItemInfo.ItemClick += BarButtonItemInfo_ItemClick;
			BarButtonItemTelematico.ItemClick += BarButtonItemTelematico_ItemClick;
			BarButtonItemPDF.ItemClick += BarButtonItemPDF_ItemClick;
			cmdHelp.Click += cmdHelp_Click;
			optDicRif1.CheckedChanged += optDicRif_CheckedChanged;
			optDicRif2.CheckedChanged += optDicRif_CheckedChanged;
			ImpostaAzienda(archivio.Aziende.Rows.Count > 0 ? archivio.Aziende.Rows[0] : null);
		}

		void BarButtonItemAziende_ItemClick(object sender, ItemClickEventArgs e) => Elenco(archivio.Aziende, ImpostaAzienda);

		void BarButtonItemAnagrafiche_ItemClick(object sender, ItemClickEventArgs e) => Elenco(archivio.Destinatari, null);

		void cmdHelp_Click(object sender, EventArgs e) => Elenco(archivio.Destinatari, CopiaDestinatario);

		void BarButtonItemSalva_ItemClick(object sender, ItemClickEventArgs e)
		{
			if (!Salva())
				MessageBox.Show("Nessuna azienda selezionata: sceglierla con Aziende.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
		}

		void BarButtonItemElimina_ItemClick(object sender, ItemClickEventArgs e)
		{
			if (MessageBox.Show("Eliminare la dichiarazione?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) == DialogResult.Yes)
				Elimina();
		}

		void BarButtonItemInfo_ItemClick(object sender, ItemClickEventArgs e)
			=> MessageBox.Show(Text + "\nVersione " + GetType().Assembly.GetName().Version, BarButtonItemInfo.Caption, MessageBoxButtons.OK, MessageBoxIcon.Information);

		void BarButtonItemTelematico_ItemClick(object sender, ItemClickEventArgs e)
		{
			if (Dichiarazione() == null)
				MessageBox.Show("Salvare la dichiarazione prima di crearne il file telematico.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
			else if (Salva())
				Uscita(CreaTelematico);
		}

		void BarButtonItemPDF_ItemClick(object sender, ItemClickEventArgs e)
		{
			BarButtonItemSalva_ItemClick(sender, e);
			if (azienda != null)
				Uscita(CreaPdf);
		}

		// Stops on the anomalies and lists them; else asks the folder and writes an output there behind the wait form.
		void Uscita(Func<string, string> scrivi)
		{
			List<string> anomalie = Anomalie();
			if (anomalie.Count > 0)
				MessageBox.Show("Presenza di anomalie:\n" + string.Join("\n", anomalie), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
			else if (FolderBrowserDialogCartellaSingoliFile.ShowDialog(this) == DialogResult.OK)
			{
				string percorso;
				SplashScreenManager1.ShowWaitForm();
				try
				{
					percorso = scrivi(FolderBrowserDialogCartellaSingoliFile.SelectedPath);
				}
				finally
				{
					SplashScreenManager1.CloseWaitForm();
				}
				MessageBox.Show("Creato il file " + percorso, Text, MessageBoxButtons.OK, MessageBoxIcon.Information);
			}
		}

		// The declaration's progressive number in the outputs.
		int Numero => Convert.ToInt32(txtNUMERO.EditValue);

		// The outputs' name: the company's codice fiscale and the declaration's number.
		string NomeFile => "DI2023_" + azienda["CF"] + "_" + Numero;

		// Writes the current company's saved declaration as the telematic file into a folder.
		internal string CreaTelematico(string cartella)
			=> Telematico.Scrivi(Path.Combine(cartella, NomeFile + ".txt"), azienda, Dichiarazione(), Numero);

		// Writes the form's declaration as a PDF into a folder.
		internal string CreaPdf(string cartella) => Stampa.Scrivi(Path.Combine(cartella, NomeFile + ".pdf"), tabModello);

		// The amount beside the checked option is the one that can be typed.
		void optDicRif_CheckedChanged(object sender, EventArgs e)
		{
			txtIMPOPERAZIONE.Enabled = optDicRif1.Checked;
			txtIMPFINOACONCORRENZA.Enabled = optDicRif2.Checked;
		}

		// Opens a table of the archive in the list; OK saves the archive and hands on the chosen row.
		void Elenco(DataTable tabella, Action<DataRow> scelta)
		{
			using (var elenco = new frmElenco(tabella))
				if (elenco.ShowDialog(this) == DialogResult.OK)
				{
					archivio.Salva();
					scelta?.Invoke(elenco.Scelta);
				}
		}

		// Makes a company current: its fields fill the labels named after them, its name the status bar, and its
		// declaration the form.
		internal void ImpostaAzienda(DataRow riga)
		{
			azienda = riga;
			foreach (DataColumn colonna in archivio.Aziende.Columns)
				if (colonna.ColumnName != "ID")
					Campo("lbl" + colonna.ColumnName).Text = riga?[colonna].ToString();
			BarStaticItemAzienda.Caption = riga == null ? "Azienda" : riga["Denominazione"].ToString();
			MostraDichiarazione();
		}

		// Copies a recipient into the recipient's fields of the declaration.
		void CopiaDestinatario(DataRow destinatario)
		{
			if (destinatario == null)
				return;
			foreach (string colonna in new[] { "CF", "PIVA", "COGNOME", "NOME", "DENOMINAZIONE" })
				Campo("txtDEST" + colonna).Text = destinatario[colonna].ToString();
			string sesso = destinatario["SESSO"].ToString().ToUpper();
			optSessoM.Checked = sesso == "M";
			optSessoF.Checked = sesso == "F";
		}

		// The current company's declaration in the archive, if it has one.
		internal DataRow Dichiarazione()
			=> azienda == null ? null : archivio.Dichiarazioni.Select().FirstOrDefault(riga => riga["IDAzienda"].Equals(azienda["ID"]));

		// Fills the form with the current company's declaration, or with the designer's values.
		void MostraDichiarazione()
		{
			DataRow riga = Dichiarazione();
			Scrivi(riga ?? predefinita);
			MostraIdentificativo(riga);
			lblAnomalia.Visible = false;
		}

		// Shows a declaration's ID and creation date; 0 and none when there is no declaration.
		void MostraIdentificativo(DataRow riga)
		{
			lblID.Text = riga?["ID"].ToString() ?? "0";
			lblDATACREAZIONEMOD.Text = riga == null ? "" : ((DateTime)riga["DATACREAZIONE"]).ToString("dd/MM/yyyy");
		}

		// Writes the form into the current company's declaration, a new one with the next ID and today's date
		// when it has none, and saves the archive. False when no company is current.
		internal bool Salva()
		{
			if (azienda == null)
				return false;
			DataRow riga = Dichiarazione();
			if (riga == null)
			{
				riga = archivio.Dichiarazioni.NewRow();
				riga["IDAzienda"] = azienda["ID"];
				riga["DATACREAZIONE"] = DateTime.Today;
				archivio.Dichiarazioni.Rows.Add(riga);
			}
			Leggi(riga);
			archivio.Salva();
			MostraIdentificativo(riga);
			lblAnomalia.Visible = Anomalie().Count > 0;
			return true;
		}

		// Removes the current company's declaration from the archive and gives the form the designer's values.
		internal void Elimina()
		{
			Dichiarazione()?.Delete();
			archivio.Salva();
			MostraDichiarazione();
		}

		// The anomalies that the form's fields imply.
		internal List<string> Anomalie()
		{
			var anomalie = new List<string>();
			if (azienda == null)
				anomalie.Add("Nessuna azienda selezionata");
			if (!DateTime.TryParseExact(txtDATAFIRMA.Text, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, out _))
				anomalie.Add("Data della firma non valida (gg/mm/aaaa)");
			if (txtDESCRIZIONEMERCE.Text.Trim() == "")
				anomalie.Add("Manca la descrizione della merce");
			if ((decimal)(optDicRif1.Checked ? txtIMPOPERAZIONE : txtIMPFINOACONCORRENZA).EditValue <= 0)
				anomalie.Add("L'importo della dichiarazione deve essere maggiore di zero");
			string cf = txtDESTCF.Text.Trim();
			if (!chkDOGANA.Checked && cf == "")
				anomalie.Add("Manca il codice fiscale del destinatario");
			if (!chkDOGANA.Checked && cf.Length == 16
				&& (txtDESTCOGNOME.Text.Trim() == "" || txtDESTNOME.Text.Trim() == "" || !(optSessoM.Checked || optSessoF.Checked)))
				anomalie.Add("Mancano cognome, nome o sesso del destinatario");
			if (!chkDOGANA.Checked && Regex.IsMatch(cf, @"^\d{11}$") && txtDESTDENOMINAZIONE.Text.Trim() == "")
				anomalie.Add("Manca la denominazione del destinatario");
			if (chkINTEGRATIVA.Checked && !(Regex.IsMatch(txtPROTOCOLLO1.Text, @"^\d{17}$") && Regex.IsMatch(txtPROTOCOLLO2.Text, @"^\d{6}$")))
				anomalie.Add("Numeri di protocollo dell'integrativa non validi (17 e 6 cifre)");
			return anomalie;
		}

		// An option's value in the archive: its number, or its letter where the column holds text.
		static object Valore(RadioButton opzione, int numero, DataColumn colonna)
			=> colonna.DataType == typeof(string) ? (object)opzione.Text : numero;

		// Reads the form's fields into a declaration's row, each into the column named after it.
		void Leggi(DataRow riga)
		{
			foreach (DataColumn colonna in riga.Table.Columns)
				if (opzioni.TryGetValue(colonna.ColumnName, out RadioButton[] coppia))
				{
					RadioButton scelta = coppia.FirstOrDefault(opzione => opzione.Checked);
					riga[colonna] = scelta == null ? DBNull.Value : Valore(scelta, Array.IndexOf(coppia, scelta) + 1, colonna);
				}
				else if (Campo("txt" + colonna.ColumnName) is TextEdit testo)
					riga[colonna] = Convert.ChangeType(testo.EditValue, colonna.DataType);
				else if (Campo("chk" + colonna.ColumnName) is CheckEdit casella)
					riga[colonna] = casella.Checked;
		}

		// Fills the form's fields from a declaration's row.
		void Scrivi(DataRow riga)
		{
			foreach (DataColumn colonna in riga.Table.Columns)
				if (opzioni.TryGetValue(colonna.ColumnName, out RadioButton[] coppia))
					for (int i = 0; i < coppia.Length; i++)
						coppia[i].Checked = riga[colonna].Equals(Valore(coppia[i], i + 1, colonna));
				else if (Campo("txt" + colonna.ColumnName) is TextEdit testo)
					testo.EditValue = riga[colonna];
				else if (Campo("chk" + colonna.ColumnName) is CheckEdit casella)
					casella.Checked = (bool)riga[colonna];
		}

		Control Campo(string nome) => Controls.Find(nome, true).FirstOrDefault();
	}
}
