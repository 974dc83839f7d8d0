using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;

namespace DichiarazioniIntento2023
{
	// Writes a company's declaration as the telematic file: fixed-width records of 1900 characters, each
	// followed by CR LF: A (the supply's header), one B (the declaration), Z (the count of B records).
	public static class Telematico
	{
		public const int Lunghezza = 1900;

		// Text: upper case, left-aligned, space-padded. Number: right-aligned, zero-padded. Amount: a number in
		// cents. Date: ddMMyyyy. Box: 1 or 0.
		enum Formato { Testo, Numero, Importo, Data, Casella }

		// The records' fields: record, value (a column of Aziende or Dichiarazioni, or one of the writer's own),
		// position from 1, length and format.
		static readonly (char record, string valore, int posizione, int lunghezza, Formato formato)[] Tracciato =
		{
			('A', "TIPORECORD", 1, 1, Formato.Testo),
			('A', "CODICEFORNITURA", 2, 5, Formato.Testo),
			('A', "CFINVIO", 7, 16, Formato.Testo),

			('B', "TIPORECORD", 1, 1, Formato.Testo),
			('B', "CF", 2, 16, Formato.Testo),
			('B', "NUMERO", 18, 8, Formato.Numero),
			('B', "PIVA", 26, 11, Formato.Testo),
			('B', "Denominazione", 37, 60, Formato.Testo),
			('B', "SESSO", 97, 1, Formato.Testo),
			('B', "DATANASCITA", 98, 8, Formato.Data),
			('B', "COMUNENASCITA", 106, 40, Formato.Testo),
			('B', "PRNASCITA", 146, 2, Formato.Testo),
			('B', "RCF", 148, 16, Formato.Testo),
			('B', "RCFSOC", 164, 16, Formato.Testo),
			('B', "RCODICECARICA", 180, 2, Formato.Numero),
			('B', "RDenominazione", 182, 60, Formato.Testo),
			('B', "RSESSO", 242, 1, Formato.Testo),
			('B', "RDATANASCITA", 243, 8, Formato.Data),
			('B', "RCOMUNENASCITA", 251, 40, Formato.Testo),
			('B', "RPRNASCITA", 291, 2, Formato.Testo),
			('B', "TEL", 293, 12, Formato.Testo),
			('B', "EMAIL", 305, 100, Formato.Testo),
			('B', "INTCF", 405, 16, Formato.Testo),
			('B', "FIRMA", 421, 1, Formato.Casella),
			('B', "DATAFIRMA", 422, 8, Formato.Data),
			('B', "FIRMAST", 430, 30, Formato.Testo),
			('B', "DATAIMPEGNO", 460, 8, Formato.Data),
			('B', "FIRMASTINT", 468, 30, Formato.Testo),
			('B', "TIPO_IMPEGNO", 498, 1, Formato.Numero),
			('B', "IMPORTAZIONI", 499, 1, Formato.Numero),
			('B', "ANNO", 500, 4, Formato.Numero),
			('B', "DESCRIZIONEMERCE", 504, 100, Formato.Testo),
			('B', "DICRIF", 604, 1, Formato.Numero),
			('B', "IMPOPERAZIONE", 605, 15, Formato.Importo),
			('B', "IMPFINOACONCORRENZA", 620, 15, Formato.Importo),
			('B', "INTEGRATIVA", 635, 1, Formato.Casella),
			('B', "PROTOCOLLO1", 636, 17, Formato.Numero),
			('B', "PROTOCOLLO2", 653, 6, Formato.Numero),
			('B', "DOGANA", 659, 1, Formato.Casella),
			('B', "DESTCF", 660, 16, Formato.Testo),
			('B', "DESTPIVA", 676, 11, Formato.Testo),
			('B', "DESTCOGNOME", 687, 24, Formato.Testo),
			('B', "DESTNOME", 711, 20, Formato.Testo),
			('B', "DESTSESSO", 731, 1, Formato.Testo),
			('B', "DESTDENOMINAZIONE", 732, 60, Formato.Testo),
			('B', "TIPOPLAFON", 792, 1, Formato.Numero),
			('B', "DICIVAPRESENTATA", 793, 1, Formato.Casella),
			('B', "ESPORTAZIONI", 794, 1, Formato.Casella),
			('B', "CESSIONIINTRA", 795, 1, Formato.Casella),
			('B', "CESSIONISANMARINO", 796, 1, Formato.Casella),
			('B', "OPASSIMILATE", 797, 1, Formato.Casella),
			('B', "OPSTRAORDINARIE", 798, 1, Formato.Casella),

			('Z', "TIPORECORD", 1, 1, Formato.Testo),
			('Z', "NUMERORECORDB", 2, 9, Formato.Numero),
		};

		// Writes the file: the declaration is numbered by numero; the sender is the intermediary, when the
		// company has one, else the company itself; of the two amounts, only the one of the chosen reference counts.
		public static string Scrivi(string percorso, DataRow azienda, DataRow dichiarazione, int numero)
		{
			var valori = new Dictionary<string, object>();
			foreach (DataRow riga in new[] { azienda, dichiarazione })
				foreach (DataColumn colonna in riga.Table.Columns)
					valori[colonna.ColumnName] = riga[colonna];
			valori["CODICEFORNITURA"] = "IVN23";
			valori["CFINVIO"] = azienda["INTCF"].ToString().Trim() != "" ? azienda["INTCF"] : azienda["CF"];
			valori["NUMERO"] = numero;
			valori["ANNO"] = 2023;
			valori["NUMERORECORDB"] = 1;
			valori[Equals(valori["DICRIF"], 1) ? "IMPFINOACONCORRENZA" : "IMPOPERAZIONE"] = 0m;
			var file = new StringBuilder();
			foreach (char record in "ABZ")
			{
				valori["TIPORECORD"] = record;
				char[] linea = Enumerable.Repeat(' ', Lunghezza).ToArray();
				foreach (var campo in Tracciato.Where(campo => campo.record == record))
					Formatta(valori[campo.valore], campo.lunghezza, campo.formato).CopyTo(0, linea, campo.posizione - 1, campo.lunghezza);
				file.Append(linea).Append("\r\n");
			}
			File.WriteAllText(percorso, file.ToString(), Encoding.GetEncoding("ISO-8859-1"));
			return percorso;
		}

		static string Formatta(object valore, int lunghezza, Formato formato)
		{
			string testo = Convert.ToString(valore, CultureInfo.InvariantCulture).Trim();
			switch (formato)
			{
				case Formato.Numero:
					return testo.PadLeft(lunghezza, '0');
				case Formato.Importo:
					return decimal.Round(Convert.ToDecimal(valore) * 100).ToString("0", CultureInfo.InvariantCulture).PadLeft(lunghezza, '0');
				case Formato.Data:
					return DateTime.TryParseExact(testo, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, out DateTime data)
						? data.ToString("ddMMyyyy") : new string('0', lunghezza);
				case Formato.Casella:
					return valore is bool casella && casella ? "1" : "0";
				default:
					return testo.ToUpperInvariant().PadRight(lunghezza).Substring(0, lunghezza);
			}
		}
	}
}
