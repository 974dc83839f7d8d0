using System;
using System.Data;
using System.IO;

namespace DichiarazioniIntento2023
{
	// The program's archive: the companies, the recipients and the declarations, in one DataSet written with its
	// schema to DI2023.xml, and read back at start when it is there.
	public class Archivio : DataSet
	{
		// The archive's folder; tests point it at a temporary one.
		public static string Cartella = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "DichiarazioniIntento2023");

		public Archivio() : base("DI2023")
		{
			Colonne(Tabella("Aziende"), typeof(string), "Denominazione", "CF", "PIVA", "SESSO", "DATANASCITA", "COMUNENASCITA", "PRNASCITA",
				"RDenominazione", "RCF", "RCFSOC", "RCODICECARICA", "RSESSO", "RDATANASCITA", "RCOMUNENASCITA", "RPRNASCITA", "TEL", "EMAIL", "INTCF");
			Colonne(Tabella("Destinatari"), typeof(string), "CF", "PIVA", "COGNOME", "NOME", "SESSO", "DENOMINAZIONE");
			DataTable dichiarazioni = Tabella("Dichiarazioni");
			Colonne(dichiarazioni, typeof(int), "IDAzienda", "NUMERO", "TIPO_IMPEGNO", "IMPORTAZIONI", "DICRIF", "TIPOPLAFON");
			Colonne(dichiarazioni, typeof(DateTime), "DATACREAZIONE");
			Colonne(dichiarazioni, typeof(decimal), "IMPOPERAZIONE", "IMPFINOACONCORRENZA");
			Colonne(dichiarazioni, typeof(bool), "FIRMA", "INTEGRATIVA", "DOGANA",
				"DICIVAPRESENTATA", "ESPORTAZIONI", "CESSIONIINTRA", "CESSIONISANMARINO", "OPASSIMILATE", "OPSTRAORDINARIE");
			Colonne(dichiarazioni, typeof(string), "DATAFIRMA", "FIRMAST", "DATAIMPEGNO", "FIRMASTINT", "DESCRIZIONEMERCE", "PROTOCOLLO1", "PROTOCOLLO2",
				"DESTCF", "DESTPIVA", "DESTCOGNOME", "DESTNOME", "DESTSESSO", "DESTDENOMINAZIONE");
			// A company's declaration goes with it: a company added later may be given its ID again.
			Aziende.RowDeleting += (sender, e) =>
			{
				foreach (DataRow riga in dichiarazioni.Select())
					if (riga["IDAzienda"].Equals(e.Row["ID"]))
						riga.Delete();
			};
			if (File.Exists(Percorso))
				ReadXml(Percorso, XmlReadMode.IgnoreSchema);
			AcceptChanges();
		}

		public DataTable Aziende => Tables["Aziende"];
		public DataTable Destinatari => Tables["Destinatari"];
		public DataTable Dichiarazioni => Tables["Dichiarazioni"];

		static string Percorso => Path.Combine(Cartella, "DI2023.xml");

		public void Salva()
		{
			Directory.CreateDirectory(Cartella);
			WriteXml(Percorso, XmlWriteMode.WriteSchema);
			AcceptChanges();
		}

		// A table whose rows are numbered by ID.
		DataTable Tabella(string nome)
		{
			DataTable tabella = Tables.Add(nome);
			DataColumn id = tabella.Columns.Add("ID", typeof(int));
			id.AutoIncrement = true;
			id.AutoIncrementSeed = 1;
			id.ReadOnly = true;
			tabella.PrimaryKey = new[] { id };
			return tabella;
		}

		static void Colonne(DataTable tabella, Type tipo, params string[] nomi)
		{
			foreach (string nome in nomi)
				tabella.Columns.Add(nome, tipo);
		}
	}
}
