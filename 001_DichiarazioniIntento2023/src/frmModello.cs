using System;
using System.Data;
using System.Windows.Forms;
using DevExpress.XtraBars;

namespace DichiarazioniIntento2023
{
	public partial class frmModello
	{
		internal readonly Archivio archivio = new Archivio();
		internal DataRow azienda;

		public frmModello()
		{
			InitializeComponent();
			BarButtonItemAziende.ItemClick += BarButtonItemAziende_ItemClick;
			BarButtonItemAnagrafiche.ItemClick += BarButtonItemAnagrafiche_ItemClick;
			cmdHelp.Click += cmdHelp_Click;
			ImpostaAzienda(archivio.Aziende.Rows.Count > 0 ? archivio.Aziende.Rows[0] : null);
		}

		void BarButtonItemAziende_ItemClick(object sender, ItemClickEventArgs e) => Elenco(archivio.Aziende, ImpostaAzienda);

		void BarButtonItemAnagrafiche_ItemClick(object sender, ItemClickEventArgs e) => Elenco(archivio.Destinatari, null);

		void cmdHelp_Click(object sender, EventArgs e) => Elenco(archivio.Destinatari, CopiaDestinatario);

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

		// Makes a company current: its fields fill the labels named after them, its name the status bar.
		internal void ImpostaAzienda(DataRow riga)
		{
			azienda = riga;
			foreach (DataColumn colonna in archivio.Aziende.Columns)
				if (colonna.ColumnName != "ID")
					Campo("lbl" + colonna.ColumnName).Text = riga?[colonna].ToString();
			BarStaticItemAzienda.Caption = riga == null ? "Azienda" : riga["Denominazione"].ToString();
		}

		// Copies a recipient into the recipient's fields of the declaration.
		void CopiaDestinatario(DataRow destinatario)
		{
			if (destinatario == null)
				return;
			foreach (string colonna in new[] { "CF", "PIVA", "COGNOME", "NOME", "DENOMINAZIONE" })
				Campo("txtDEST" + colonna).Text = destinatario[colonna].ToString();
			optSessoM.Checked = destinatario["SESSO"].ToString().ToUpper() == "M";
			optSessoF.Checked = destinatario["SESSO"].ToString().ToUpper() == "F";
		}

		Control Campo(string nome) => Controls.Find(nome, true)[0];
	}
}
