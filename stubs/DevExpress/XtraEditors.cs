// Stand-in for DevExpress.XtraEditors (not the vendor's code): the editors are thin subclasses of the
// matching WinForms controls; a numeric mask gives a decimal EditValue, shown with the mask's format.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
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
