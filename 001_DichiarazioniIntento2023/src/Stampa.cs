using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using PdfSharpCore;
using PdfSharpCore.Drawing;
using PdfSharpCore.Pdf;

namespace DichiarazioniIntento2023
{
	// Writes the declaration as a PDF: an A4 page titled "Dichiarazione d'Intento 2023" with each group of the
	// form, its caption as heading, and its fields as "label: value".
	public static class Stampa
	{
		public static string Scrivi(string percorso, Control modulo)
		{
			var documento = new PdfDocument();
			documento.Options.CompressContentStreams = false;
			PdfPage pagina = documento.AddPage();
			pagina.Size = PageSize.A4;
			var opzioni = new XPdfFontOptions(PdfFontEncoding.WinAnsi);
			var titolo = new XFont("DejaVu Sans", 14, XFontStyle.Bold, opzioni);
			var intestazione = new XFont("DejaVu Sans", 8, XFontStyle.Bold, opzioni);
			var testo = new XFont("DejaVu Sans", 7, XFontStyle.Regular, opzioni);
			using (XGraphics grafica = XGraphics.FromPdfPage(pagina))
			{
				double y = 40;
				grafica.DrawString("Dichiarazione d'Intento 2023", titolo, XBrushes.Black, 40, y);
				y += 8;
				foreach (GroupBox gruppo in Gruppi(modulo))
				{
					grafica.DrawString(gruppo.Text, intestazione, XBrushes.Black, 40, y += 14);
					foreach (string campo in Campi(gruppo))
						grafica.DrawString(campo, testo, XBrushes.Black, 50, y += 9);
				}
			}
			documento.Save(percorso);
			return percorso;
		}

		// The groups of a control, top to bottom, each followed by the groups that it holds.
		static IEnumerable<GroupBox> Gruppi(Control contenitore)
			=> contenitore.Controls.Cast<Control>().OrderBy(c => c.Top)
				.SelectMany(c => c is GroupBox gruppo ? new[] { gruppo }.Concat(Gruppi(gruppo)) : Gruppi(c));

		// A group's fields, top to bottom and left to right: boxes and options with their own caption, text boxes
		// and value labels with the form's label beside them (a text box with none takes the group's caption).
		static IEnumerable<string> Campi(GroupBox gruppo)
		{
			foreach (Control campo in gruppo.Controls.Cast<Control>().OrderBy(c => c.Top).ThenBy(c => c.Left))
			{
				if (campo is CheckBox || campo is RadioButton)
					yield return campo.Text + ": " + ((campo as CheckBox)?.Checked ?? ((RadioButton)campo).Checked ? "Sì" : "No");
				else if (campo is TextBox || campo.Name.StartsWith("lbl"))
				{
					string etichetta = Etichetta(campo) ?? (campo is TextBox ? gruppo.Text : null);
					if (etichetta != null)
						yield return etichetta.TrimEnd(':', '.', ' ') + ": " + campo.Text;
				}
			}
		}

		// A field's label on the form: the nearest on its row to its left (an option there names an amount),
		// else the nearest above it.
		static string Etichetta(Control campo)
		{
			List<Control> etichette = campo.Parent.Controls.Cast<Control>()
				.Where(c => c is RadioButton || c.Name.StartsWith("Label") && c.Text.Any(char.IsLetter)).ToList();
			Control riga = etichette.Where(c => Math.Abs(c.Top - campo.Top) <= 8 && c.Left < campo.Left).OrderByDescending(c => c.Left).FirstOrDefault();
			Control sopra = etichette.Where(c => c is Label && c.Top < campo.Top && c.Left <= campo.Left + 20)
				.OrderByDescending(c => c.Top).ThenByDescending(c => c.Left).FirstOrDefault();
			return (riga ?? sopra)?.Text;
		}
	}
}
