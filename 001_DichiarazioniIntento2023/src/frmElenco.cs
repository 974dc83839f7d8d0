using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DichiarazioniIntento2023
{
	// A table of the archive in an editable grid: OK writes the grid's rows back into the table and keeps the
	// chosen one, Annulla leaves the table as it was. The grid holds a copy of the rows: Mono's grid loses
	// typed values when it is bound to the table.
	public class frmElenco : Form
	{
		readonly DataTable tabella;
		internal readonly DataGridView Griglia = new DataGridView { Dock = DockStyle.Fill };
		internal readonly Button cmdOK = new Button { Text = "OK", DialogResult = DialogResult.OK };
		internal readonly Button cmdAnnulla = new Button { Text = "Annulla", DialogResult = DialogResult.Cancel };

		public frmElenco(DataTable tabella)
		{
			this.tabella = tabella;
			Text = tabella.TableName;
			ClientSize = new Size(900, 400);
			StartPosition = FormStartPosition.CenterParent;
			foreach (DataColumn colonna in tabella.Columns)
				Griglia.Columns[Griglia.Columns.Add(colonna.ColumnName, colonna.ColumnName)].ReadOnly = colonna.ReadOnly;
			foreach (DataRow riga in tabella.Rows)
				Griglia.Rows[Griglia.Rows.Add(riga.ItemArray)].Tag = riga;
			var pulsanti = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, AutoSize = true };
			pulsanti.Controls.AddRange(new Control[] { cmdAnnulla, cmdOK });
			Controls.Add(Griglia);
			Controls.Add(pulsanti);
			CancelButton = cmdAnnulla;
		}

		// The row chosen in the grid when OK closed the list.
		public DataRow Scelta { get; private set; }

		protected override void OnFormClosing(FormClosingEventArgs e)
		{
			if (DialogResult == DialogResult.OK)
				Riporta();
			base.OnFormClosing(e);
		}

		// Writes the grid into the table: its rows changed or added, the table's rows that it no longer holds deleted.
		void Riporta()
		{
			Griglia.EndEdit();
			var restano = new HashSet<DataRow>();
			foreach (DataGridViewRow rigaGriglia in Griglia.Rows)
			{
				if (rigaGriglia.IsNewRow)
					continue;
				DataRow riga = (DataRow)rigaGriglia.Tag ?? tabella.NewRow();
				foreach (DataColumn colonna in tabella.Columns)
					if (!colonna.ReadOnly)
						riga[colonna] = rigaGriglia.Cells[colonna.Ordinal].Value ?? DBNull.Value;
				if (riga.RowState == DataRowState.Detached)
					tabella.Rows.Add(riga);
				restano.Add(riga);
				if (rigaGriglia == Griglia.CurrentRow)
					Scelta = riga;
			}
			foreach (DataRow riga in tabella.Rows.Cast<DataRow>().Except(restano).ToList())
				riga.Delete();
		}
	}
}
