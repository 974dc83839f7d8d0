// Stand-in for DevExpress.XtraEditors (not the vendor's code): the editors are thin subclasses of the
// matching WinForms controls; a numeric mask gives a decimal EditValue, shown with the mask's format, and a
// simple mask takes the typed digits into its 0 positions, with its literals between them.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data.Mask;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
	public class GroupControl : GroupBox, ISupportInitialize
	{
		public GroupStyle GroupStyle { get; set; }

		public void BeginInit() { }
		public void EndInit() { }
	}

	public class SimpleButton : Button
	{
		public ImageOptions ImageOptions { get; } = new ImageOptions();
	}

	public class CheckEdit : CheckBox
	{
		public CheckEdit() { Properties = new RepositoryItemCheckEdit(this); }

		public RepositoryItemCheckEdit Properties { get; }
		public object EditValue { get => Checked; set => Checked = Convert.ToBoolean(value); }
	}

	public class RepositoryItemCheckEdit : ISupportInitialize
	{
		readonly CheckEdit edit;

		public RepositoryItemCheckEdit(CheckEdit edit) { this.edit = edit; }

		public string Caption { get => edit.Text; set => edit.Text = value; }

		public void BeginInit() { }
		public void EndInit() { }
	}

	public class TextEdit : TextBox
	{
		public TextEdit() { Properties = new RepositoryItemTextEdit(this); }

		public RepositoryItemTextEdit Properties { get; }

		public object EditValue
		{
			get => Properties.Numeric ? (object)Properties.Parse(Text) : Text;
			set => Text = Properties.Numeric && value != null && !(value is string)
				? Properties.Format(Convert.ToDecimal(value)) : Convert.ToString(value);
		}

		protected override void OnValidated(EventArgs e)
		{
			Properties.Reformat();
			base.OnValidated(e);
		}

		// With a simple mask, a typed character is taken only where the mask can hold it, and the text is masked again.
		protected override void OnKeyPress(KeyPressEventArgs e)
		{
			base.OnKeyPress(e);
			if (e.Handled || char.IsControl(e.KeyChar) || !Properties.Simple)
				return;
			e.Handled = true;
			int after = Text.Length - SelectionStart - SelectionLength;
			string masked = Properties.Mask(Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar.ToString()));
			if (masked == null)
				return;
			Text = masked;
			SelectionStart = Math.Max(0, masked.Length - after);
		}
	}

	public class RepositoryItemTextEdit : ISupportInitialize
	{
		readonly TextEdit edit;
		bool initializing;

		public RepositoryItemTextEdit(TextEdit edit)
		{
			this.edit = edit;
			MaskSettings = new MaskSettings(this);
		}

		public int MaxLength { get => edit.MaxLength; set => edit.MaxLength = value; }
		public CharacterCasing CharacterCasing { get => edit.CharacterCasing; set => edit.CharacterCasing = value; }
		public bool UseMaskAsDisplayFormat { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public MaskSettings MaskSettings { get; }

		internal bool Numeric => MaskSettings.Get("MaskManagerType") as Type == typeof(NumericMaskManager);

		internal bool Simple => MaskSettings.Get("MaskManagerType") as Type == typeof(SimpleMaskManager);

		// Lays a text's digits into the mask's 0 positions, each literal before a digit, and last the literal that the
		// text ends with where the mask has it next; null when the text holds more digits or other characters.
		internal string Mask(string text)
		{
			string mask = (string)MaskSettings.Get("mask");
			string digits = new string(text.Where(char.IsDigit).ToArray());
			if (digits.Length > mask.Count(position => position == '0') || text.Any(c => !char.IsDigit(c) && mask.IndexOf(c) < 0))
				return null;
			string masked = "";
			int next = 0;
			foreach (char position in mask)
			{
				if (next == digits.Length && (position == '0' || !text.EndsWith(position.ToString())))
					break;
				masked += position == '0' ? digits[next++] : position;
			}
			return masked;
		}

		// The mask's culture: the one it names, else the current one.
		CultureInfo Culture => MaskSettings.Get("culture") is string name ? CultureInfo.GetCultureInfo(name) : CultureInfo.CurrentCulture;

		internal decimal Parse(string text) => decimal.TryParse(text, NumberStyles.Number, Culture, out decimal value) ? value : 0m;

		internal string Format(decimal value) => value.ToString((string)MaskSettings.Get("mask") == "d" ? "0" : "N2", Culture);

		// Shows a numeric value again with the mask's format.
		internal void Reformat()
		{
			if (Numeric && !initializing)
				edit.Text = Format(Parse(edit.Text));
		}

		public void BeginInit() { initializing = true; }

		public void EndInit()
		{
			initializing = false;
			Reformat();
		}
	}

	public class MaskSettings
	{
		readonly Dictionary<string, object> values = new Dictionary<string, object>();
		readonly RepositoryItemTextEdit properties;

		public MaskSettings(RepositoryItemTextEdit properties) { this.properties = properties; }

		public void Set(string name, object value)
		{
			values[name] = value;
			properties.Reformat();
		}

		internal object Get(string name) => values.TryGetValue(name, out object value) ? value : null;
	}
}

namespace DevExpress.XtraWaitForm
{
	public class WaitForm : Form
	{
		public WaitForm()
		{
			FormBorderStyle = FormBorderStyle.None;
			StartPosition = FormStartPosition.CenterScreen;
			ShowInTaskbar = false;
			ClientSize = new System.Drawing.Size(220, 60);
		}
	}
}

namespace DevExpress.XtraSplashScreen
{
	public class SplashScreenManager : Component
	{
		readonly Form parentForm;
		readonly Type waitFormType;
		Form waitForm;

		public SplashScreenManager(Form parentForm, Type waitFormType, bool useFadeIn, bool useFadeOut)
		{
			this.parentForm = parentForm;
			this.waitFormType = waitFormType;
		}

		public int ClosingDelay { get; set; }

		public void ShowWaitForm()
		{
			waitForm = (Form)Activator.CreateInstance(waitFormType);
			waitForm.Show(parentForm);
			waitForm.Refresh();
		}

		public void CloseWaitForm()
		{
			waitForm?.Close();
			waitForm = null;
		}
	}
}
