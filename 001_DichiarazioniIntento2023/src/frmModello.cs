namespace DichiarazioniIntento2023
{
	public partial class frmModello
	{
		public frmModello()
		{
			InitializeComponent();
		}
	}
}
