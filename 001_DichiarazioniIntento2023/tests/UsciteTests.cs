/*
 * Tests the outputs built from a compiled declaration: the fixed-width telematic file, the sender
 * field when an intermediary is set, the PDF, and that an anomaly blocks both ribbon commands.
 * Each test starts from DichiarazioneTests.Compilata() and saves with Salva. It then writes into
 * an uscite subfolder of the per-test archive folder, which Prova deletes afterwards. The anomaly
 * test clicks the real buttons and answers each modal window through Rispondi, which must be set
 * up before the click.
 */
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using Xunit;

namespace DichiarazioniIntento2023.Tests
{
	public class UsciteTests : Prova
	{
		/// <summary>
		/// CreateDirectory does nothing when the folder exists, so every call returns the same
		/// path.
		/// </summary>
		static string Cartella()
		{
			string cartella = Path.Combine(Archivio.Cartella, "uscite");
			Directory.CreateDirectory(cartella);
			return cartella;
		}

		[Fact]
		public void IlFileTelematicoHaIRecordABZConICampiAlLoroPosto()
		{
			frmModello form = DichiarazioneTests.Compilata();
			form.archivio.Aziende.Rows[0]["DATANASCITA"] = "01/02/1970";
			form.txtFIRMAST.Text = "Mario Rossi";
			form.chkESPORTAZIONI.Checked = true;
			form.optTIPOPLAFON_2.Checked = true;
			form.txtIMPOPERAZIONE.EditValue = 50m;
			form.Salva();
			// The number is set after Salva, and the file name and the B record show 12, so
			// CreaTelematico takes the number from the form field.
			form.txtNUMERO.EditValue = 12;

			string percorso = form.CreaTelematico(Cartella());

			Assert.Equal("DI2023_01234567890_12.txt", Path.GetFileName(percorso));
			string[] righe = File.ReadAllText(percorso, Encoding.GetEncoding("ISO-8859-1")).Split(new[] { "\r\n" }, System.StringSplitOptions.None);
			// Three records of 1900 characters (A, B and Z) each end with CRLF, so the split
			// leaves an empty last piece.
			Assert.Equal(new[] { 1900, 1900, 1900, 0 }, righe.Select(r => r.Length));
			Assert.Equal("AIVN2301234567890     ", righe[0].Substring(0, 22));
			string b = righe[1];
			// Offsets are zero-based; 12 is padded with zeros to eight digits after the
			// 16-character fiscal code field.
			Assert.Equal("B01234567890     00000012", b.Substring(0, 25));
			Assert.Equal("ALFA SPA", b.Substring(36, 60).TrimEnd());
			Assert.Equal("01021970", b.Substring(97, 8));
			Assert.Equal("115032023MARIO ROSSI", b.Substring(420, 20));
			Assert.Equal("112023MATERIE PRIME", b.Substring(497, 19));
			Assert.Equal("2000000000000000000000000123456", b.Substring(603, 31));
			Assert.Equal("VRDLCU70B41F205X           VERDI", b.Substring(659, 32));
			Assert.Equal("F", b.Substring(730, 1));
			Assert.Equal("2010000", b.Substring(791, 7));
			Assert.Equal("Z000000001", righe[2].Substring(0, 10));
		}

		[Fact]
		public void LIntermediarioQuandoCEInviaIlFile()
		{
			frmModello form = DichiarazioneTests.Compilata();
			form.archivio.Aziende.Rows[0]["INTCF"] = "BNCSTD60C03F205Z";
			form.Salva();

			// With INTCF set, the intermediary's code takes the place of the company's
			// 16-character code right after AIVN23 in the A record.
			Assert.StartsWith("AIVN23BNCSTD60C03F205Z", File.ReadAllText(form.CreaTelematico(Cartella())));
		}

		[Fact]
		public void ConUnAnomaliaNessunaUscitaScriveUnFile()
		{
			frmModello form = DichiarazioneTests.Compilata();
			form.Salva();
			form.txtDESCRIZIONEMERCE.Text = "";
			// Each command must show a message box and write nothing, so only the saved DI2023.xml
			// remains in the archive.
			foreach (string comando in new[] { "Crea file telematico", "Salva e crea pdf" })
			{
				string avviso = null;
				// The click blocks while the modal window is open; the timer's handler records
				// that window's type name and closes it so the click can return.
				Rispondi<Form>(finestra =>
				{
					avviso = finestra.GetType().FullName;
					finestra.Close();
				});
				Clicca(form, comando);
				Assert.Contains("MessageBox", avviso);
			}

			Assert.Equal(new[] { "DI2023.xml" }, Directory.GetFiles(Archivio.Cartella, "*", SearchOption.AllDirectories).Select(Path.GetFileName));
			Assert.True(form.lblAnomalia.Visible);

			form.txtDESCRIZIONEMERCE.Text = "Semilavorati";
			form.FolderBrowserDialogCartellaSingoliFile.SelectedPath = Cartella();
			// Once the description is filled, the click opens the folder dialog first, which is
			// accepted with the path set above, and then a second window, which is closed as it
			// shows.
			Rispondi<Form>(cartella =>
			{
				cartella.DialogResult = DialogResult.OK;
				Rispondi<Form>(avviso => avviso.Close());
			});
			Clicca(form, "Crea file telematico");
			// 1902 skips the A record and its CRLF, so this is offset 503 of the B record; the
			// text comes out uppercased.
			Assert.Equal("SEMILAVORATI", File.ReadAllText(Path.Combine(Cartella(), "DI2023_01234567890_7.txt")).Substring(1902 + 503, 12));
		}

		[Fact]
		public void IlPdfContieneIlDestinatarioELImporto()
		{
			frmModello form = DichiarazioneTests.Compilata();
			form.Salva();

			string percorso = form.CreaPdf(Cartella());

			Assert.Equal("DI2023_01234567890_7.pdf", Path.GetFileName(percorso));
			string pdf = File.ReadAllText(percorso, Encoding.GetEncoding("ISO-8859-1"));
			Assert.StartsWith("%PDF", pdf);
			Assert.Contains("VRDLCU70B41F205X", pdf);
			// 1234.56 is written with dot grouping and a decimal comma.
			Assert.Contains("1.234,56", pdf);
		}
	}
}
