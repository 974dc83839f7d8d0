using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraBars;

namespace DichiarazioniIntento2023
{
	public partial class frmModello : DevExpress.XtraBars.Ribbon.RibbonForm
	{
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmModello));
			this.RibbonStatusBar = new DevExpress.XtraBars.Ribbon.RibbonStatusBar();
			this.BarStaticItemAzienda = new DevExpress.XtraBars.BarStaticItem();
			this.RibbonControl = new DevExpress.XtraBars.Ribbon.RibbonControl();
			this.BarButtonItemSalva = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemAziende = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemTelematico = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemPDF = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemElimina = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemInfo = new DevExpress.XtraBars.BarButtonItem();
			this.BarButtonItemAnagrafiche = new DevExpress.XtraBars.BarButtonItem();
			this.RibbonPage1 = new DevExpress.XtraBars.Ribbon.RibbonPage();
			this.RibbonPageGroupSAE = new DevExpress.XtraBars.Ribbon.RibbonPageGroup();
			this.RibbonPageGroup1 = new DevExpress.XtraBars.Ribbon.RibbonPageGroup();
			this.FolderBrowserDialogCartellaSingoliFile = new System.Windows.Forms.FolderBrowserDialog();
			this.OpenFileDialog = new System.Windows.Forms.OpenFileDialog();
			this.tabModello = new DevExpress.XtraBars.Navigation.TabPane();
			this.UiTabPageDati = new DevExpress.XtraBars.Navigation.TabNavigationPage();
			this.GroupControl5 = new DevExpress.XtraEditors.GroupControl();
			this.optTIPO_IMPEGNO_2 = new System.Windows.Forms.RadioButton();
			this.optTIPO_IMPEGNO_1 = new System.Windows.Forms.RadioButton();
			this.txtFIRMASTINT = new DevExpress.XtraEditors.TextEdit();
			this.txtDATAIMPEGNO = new DevExpress.XtraEditors.TextEdit();
			this.Label28 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.lblINTCF = new System.Windows.Forms.Label();
			this.Label30 = new System.Windows.Forms.Label();
			this.GroupControl1 = new DevExpress.XtraEditors.GroupControl();
			this.chkFIRMA = new DevExpress.XtraEditors.CheckEdit();
			this.txtDATAFIRMA = new DevExpress.XtraEditors.TextEdit();
			this.Label29 = new System.Windows.Forms.Label();
			this.txtFIRMAST = new DevExpress.XtraEditors.TextEdit();
			this.Label7 = new System.Windows.Forms.Label();
			this.GroupControl4 = new DevExpress.XtraEditors.GroupControl();
			this.Label2 = new System.Windows.Forms.Label();
			this.lblTEL = new System.Windows.Forms.Label();
			this.lblEMAIL = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.GroupControl3 = new DevExpress.XtraEditors.GroupControl();
			this.Label43 = new System.Windows.Forms.Label();
			this.Label36 = new System.Windows.Forms.Label();
			this.lblRSESSO = new System.Windows.Forms.Label();
			this.lblRPRNASCITA = new System.Windows.Forms.Label();
			this.Label6 = new System.Windows.Forms.Label();
			this.lblRCODICECARICA = new System.Windows.Forms.Label();
			this.Label8 = new System.Windows.Forms.Label();
			this.Label41 = new System.Windows.Forms.Label();
			this.lblRCFSOC = new System.Windows.Forms.Label();
			this.lblRDATANASCITA = new System.Windows.Forms.Label();
			this.Label11 = new System.Windows.Forms.Label();
			this.Label39 = new System.Windows.Forms.Label();
			this.lblRCF = new System.Windows.Forms.Label();
			this.Label13 = new System.Windows.Forms.Label();
			this.lblRCOMUNENASCITA = new System.Windows.Forms.Label();
			this.lblRDenominazione = new System.Windows.Forms.Label();
			this.GroupControl2 = new DevExpress.XtraEditors.GroupControl();
			this.Label35 = new System.Windows.Forms.Label();
			this.Label17 = new System.Windows.Forms.Label();
			this.lblPRNASCITA = new System.Windows.Forms.Label();
			this.lblSESSO = new System.Windows.Forms.Label();
			this.Label1 = new System.Windows.Forms.Label();
			this.lblPIVA = new System.Windows.Forms.Label();
			this.Label31 = new System.Windows.Forms.Label();
			this.lblDATANASCITA = new System.Windows.Forms.Label();
			this.Label33 = new System.Windows.Forms.Label();
			this.lblCOMUNENASCITA = new System.Windows.Forms.Label();
			this.Label5 = new System.Windows.Forms.Label();
			this.lblCF = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.lblDenominazione = new System.Windows.Forms.Label();
			this.grpTipoModello = new DevExpress.XtraEditors.GroupControl();
			this.lblAnomalia = new System.Windows.Forms.Label();
			this.lblDATACREAZIONEMOD = new System.Windows.Forms.Label();
			this.lblID = new System.Windows.Forms.Label();
			this.txtNUMERO = new DevExpress.XtraEditors.TextEdit();
			this.UiTabPageDichiarazione = new DevExpress.XtraBars.Navigation.TabNavigationPage();
			this.GroupControl8 = new DevExpress.XtraEditors.GroupControl();
			this.GroupControl10 = new DevExpress.XtraEditors.GroupControl();
			this.cmdHelp = new DevExpress.XtraEditors.SimpleButton();
			this.Label49 = new System.Windows.Forms.Label();
			this.txtDESTPIVA = new DevExpress.XtraEditors.TextEdit();
			this.Label16 = new System.Windows.Forms.Label();
			this.Label18 = new System.Windows.Forms.Label();
			this.txtDESTDENOMINAZIONE = new DevExpress.XtraEditors.TextEdit();
			this.optSessoF = new System.Windows.Forms.RadioButton();
			this.optSessoM = new System.Windows.Forms.RadioButton();
			this.txtDESTNOME = new DevExpress.XtraEditors.TextEdit();
			this.txtDESTCOGNOME = new DevExpress.XtraEditors.TextEdit();
			this.Label19 = new System.Windows.Forms.Label();
			this.Label20 = new System.Windows.Forms.Label();
			this.Label24 = new System.Windows.Forms.Label();
			this.txtDESTCF = new DevExpress.XtraEditors.TextEdit();
			this.chkDOGANA = new DevExpress.XtraEditors.CheckEdit();
			this.GroupControl7 = new DevExpress.XtraEditors.GroupControl();
			this.txtPROTOCOLLO2 = new DevExpress.XtraEditors.TextEdit();
			this.Label12 = new System.Windows.Forms.Label();
			this.txtPROTOCOLLO1 = new DevExpress.XtraEditors.TextEdit();
			this.Label14 = new System.Windows.Forms.Label();
			this.chkINTEGRATIVA = new DevExpress.XtraEditors.CheckEdit();
			this.grpDichiarazione = new DevExpress.XtraEditors.GroupControl();
			this.GroupControl6 = new DevExpress.XtraEditors.GroupControl();
			this.txtIMPFINOACONCORRENZA = new DevExpress.XtraEditors.TextEdit();
			this.txtIMPOPERAZIONE = new DevExpress.XtraEditors.TextEdit();
			this.Label40 = new System.Windows.Forms.Label();
			this.Label42 = new System.Windows.Forms.Label();
			this.optDicRif2 = new System.Windows.Forms.RadioButton();
			this.optDicRif1 = new System.Windows.Forms.RadioButton();
			this.Label23 = new System.Windows.Forms.Label();
			this.Label9 = new System.Windows.Forms.Label();
			this.txtDESCRIZIONEMERCE = new DevExpress.XtraEditors.TextEdit();
			this.Label22 = new System.Windows.Forms.Label();
			this.lblANNODICHIARAZIONE = new System.Windows.Forms.Label();
			this.Label21 = new System.Windows.Forms.Label();
			this.optIMPORTAZIONI = new System.Windows.Forms.RadioButton();
			this.optACQUISTI = new System.Windows.Forms.RadioButton();
			this.Label15 = new System.Windows.Forms.Label();
			this.UiTabPageQuadroA = new DevExpress.XtraBars.Navigation.TabNavigationPage();
			this.grpQA2 = new DevExpress.XtraEditors.GroupControl();
			this.chkOPSTRAORDINARIE = new DevExpress.XtraEditors.CheckEdit();
			this.chkOPASSIMILATE = new DevExpress.XtraEditors.CheckEdit();
			this.chkCESSIONISANMARINO = new DevExpress.XtraEditors.CheckEdit();
			this.chkCESSIONIINTRA = new DevExpress.XtraEditors.CheckEdit();
			this.chkESPORTAZIONI = new DevExpress.XtraEditors.CheckEdit();
			this.Label51 = new System.Windows.Forms.Label();
			this.chkDICIVAPRESENTATA = new DevExpress.XtraEditors.CheckEdit();
			this.grpQA1 = new DevExpress.XtraEditors.GroupControl();
			this.optTIPOPLAFON_2 = new System.Windows.Forms.RadioButton();
			this.optTIPOPLAFON_1 = new System.Windows.Forms.RadioButton();
			this.Label50 = new System.Windows.Forms.Label();
			this.SplashScreenManager1 = new DevExpress.XtraSplashScreen.SplashScreenManager(this, typeof(WaitForm1), true, true);
			((System.ComponentModel.ISupportInitialize)this.RibbonControl).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.tabModello).BeginInit();
			this.tabModello.SuspendLayout();
			this.UiTabPageDati.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl5).BeginInit();
			this.GroupControl5.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.txtFIRMASTINT.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDATAIMPEGNO.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl1).BeginInit();
			this.GroupControl1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.chkFIRMA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDATAFIRMA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtFIRMAST.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl4).BeginInit();
			this.GroupControl4.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl3).BeginInit();
			this.GroupControl3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl2).BeginInit();
			this.GroupControl2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.grpTipoModello).BeginInit();
			this.grpTipoModello.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.txtNUMERO.Properties).BeginInit();
			this.UiTabPageDichiarazione.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl8).BeginInit();
			this.GroupControl8.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl10).BeginInit();
			this.GroupControl10.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.txtDESTPIVA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTDENOMINAZIONE.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTNOME.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTCOGNOME.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTCF.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkDOGANA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl7).BeginInit();
			this.GroupControl7.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.txtPROTOCOLLO2.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtPROTOCOLLO1.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkINTEGRATIVA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.grpDichiarazione).BeginInit();
			this.grpDichiarazione.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl6).BeginInit();
			this.GroupControl6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.txtIMPFINOACONCORRENZA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtIMPOPERAZIONE.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESCRIZIONEMERCE.Properties).BeginInit();
			this.UiTabPageQuadroA.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.grpQA2).BeginInit();
			this.grpQA2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.chkOPSTRAORDINARIE.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkOPASSIMILATE.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkCESSIONISANMARINO.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkCESSIONIINTRA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkESPORTAZIONI.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.chkDICIVAPRESENTATA.Properties).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.grpQA1).BeginInit();
			this.grpQA1.SuspendLayout();
			this.SuspendLayout();
			// 
			// RibbonStatusBar
			// 
			this.RibbonStatusBar.ItemLinks.Add(this.BarStaticItemAzienda);
			this.RibbonStatusBar.Location = new System.Drawing.Point(0, 675);
			this.RibbonStatusBar.Name = "RibbonStatusBar";
			this.RibbonStatusBar.Ribbon = this.RibbonControl;
			this.RibbonStatusBar.Size = new System.Drawing.Size(985, 24);
			// 
			// BarStaticItemAzienda
			// 
			this.BarStaticItemAzienda.Caption = "Azienda";
			this.BarStaticItemAzienda.Id = 4;
			this.BarStaticItemAzienda.Name = "BarStaticItemAzienda";
			// 
			// RibbonControl
			// 
			this.RibbonControl.AllowMinimizeRibbon = false;
			this.RibbonControl.ExpandCollapseItem.Id = 0;
			this.RibbonControl.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.RibbonControl.ExpandCollapseItem,
            this.RibbonControl.SearchEditItem,
            this.BarButtonItemSalva,
            this.BarStaticItemAzienda,
            this.BarButtonItemAziende,
            this.BarButtonItemTelematico,
            this.BarButtonItemPDF,
            this.BarButtonItemElimina,
            this.BarButtonItemInfo,
            this.BarButtonItemAnagrafiche});
			this.RibbonControl.Location = new System.Drawing.Point(0, 0);
			this.RibbonControl.MaxItemId = 12;
			this.RibbonControl.Name = "RibbonControl";
			this.RibbonControl.Pages.AddRange(new DevExpress.XtraBars.Ribbon.RibbonPage[] {
            this.RibbonPage1});
			this.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019;
			this.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False;
			this.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.False;
			this.RibbonControl.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.False;
			this.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show;
			this.RibbonControl.Size = new System.Drawing.Size(985, 63);
			this.RibbonControl.StatusBar = this.RibbonStatusBar;
			// 
			// BarButtonItemSalva
			// 
			this.BarButtonItemSalva.Caption = "Salva";
			this.BarButtonItemSalva.Id = 1;
			this.BarButtonItemSalva.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemSalva.ImageOptions.SvgImage")));
			this.BarButtonItemSalva.Name = "BarButtonItemSalva";
			// 
			// BarButtonItemAziende
			// 
			this.BarButtonItemAziende.Caption = "Aziende";
			this.BarButtonItemAziende.Id = 6;
			this.BarButtonItemAziende.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemAziende.ImageOptions.SvgImage")));
			this.BarButtonItemAziende.Name = "BarButtonItemAziende";
			this.BarButtonItemAziende.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph;
			// 
			// BarButtonItemTelematico
			// 
			this.BarButtonItemTelematico.Caption = "Crea file telematico";
			this.BarButtonItemTelematico.Id = 7;
			this.BarButtonItemTelematico.ImageOptions.Image = ((System.Drawing.Image)(resources.GetObject("BarButtonItemTelematico.ImageOptions.Image")));
			this.BarButtonItemTelematico.Name = "BarButtonItemTelematico";
			// 
			// BarButtonItemPDF
			// 
			this.BarButtonItemPDF.Caption = "Salva e crea pdf";
			this.BarButtonItemPDF.Id = 8;
			this.BarButtonItemPDF.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemPDF.ImageOptions.SvgImage")));
			this.BarButtonItemPDF.Name = "BarButtonItemPDF";
			// 
			// BarButtonItemElimina
			// 
			this.BarButtonItemElimina.Caption = "Elimina dichiarazione";
			this.BarButtonItemElimina.Id = 9;
			this.BarButtonItemElimina.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemElimina.ImageOptions.SvgImage")));
			this.BarButtonItemElimina.Name = "BarButtonItemElimina";
			// 
			// BarButtonItemInfo
			// 
			this.BarButtonItemInfo.Caption = "Informazioni su...";
			this.BarButtonItemInfo.Id = 10;
			this.BarButtonItemInfo.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemInfo.ImageOptions.SvgImage")));
			this.BarButtonItemInfo.Name = "BarButtonItemInfo";
			// 
			// BarButtonItemAnagrafiche
			// 
			this.BarButtonItemAnagrafiche.Caption = "Anagrafica destinatari";
			this.BarButtonItemAnagrafiche.Id = 11;
			this.BarButtonItemAnagrafiche.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("BarButtonItemAnagrafiche.ImageOptions.SvgImage")));
			this.BarButtonItemAnagrafiche.Name = "BarButtonItemAnagrafiche";
			// 
			// RibbonPage1
			// 
			this.RibbonPage1.Groups.AddRange(new DevExpress.XtraBars.Ribbon.RibbonPageGroup[] {
            this.RibbonPageGroupSAE,
            this.RibbonPageGroup1});
			this.RibbonPage1.Name = "RibbonPage1";
			this.RibbonPage1.Text = "Destinatari diversi";
			// 
			// RibbonPageGroupSAE
			// 
			this.RibbonPageGroupSAE.ItemLinks.Add(this.BarButtonItemAziende);
			this.RibbonPageGroupSAE.ItemLinks.Add(this.BarButtonItemSalva);
			this.RibbonPageGroupSAE.ItemLinks.Add(this.BarButtonItemTelematico);
			this.RibbonPageGroupSAE.ItemLinks.Add(this.BarButtonItemPDF);
			this.RibbonPageGroupSAE.ItemLinks.Add(this.BarButtonItemElimina);
			this.RibbonPageGroupSAE.Name = "RibbonPageGroupSAE";
			// 
			// RibbonPageGroup1
			// 
			this.RibbonPageGroup1.ItemLinks.Add(this.BarButtonItemInfo);
			this.RibbonPageGroup1.ItemLinks.Add(this.BarButtonItemAnagrafiche);
			this.RibbonPageGroup1.Name = "RibbonPageGroup1";
			this.RibbonPageGroup1.Text = "RibbonPageGroup1";
			// 
			// FolderBrowserDialogCartellaSingoliFile
			// 
			this.FolderBrowserDialogCartellaSingoliFile.Description = "Seleziona la cartella di destinazione";
			// 
			// tabModello
			// 
			this.tabModello.Controls.Add(this.UiTabPageDati);
			this.tabModello.Controls.Add(this.UiTabPageDichiarazione);
			this.tabModello.Controls.Add(this.UiTabPageQuadroA);
			this.tabModello.Dock = System.Windows.Forms.DockStyle.Fill;
			this.tabModello.Location = new System.Drawing.Point(0, 63);
			this.tabModello.Name = "tabModello";
			this.tabModello.Pages.AddRange(new DevExpress.XtraBars.Navigation.NavigationPageBase[] {
            this.UiTabPageDati,
            this.UiTabPageDichiarazione,
            this.UiTabPageQuadroA});
			this.tabModello.RegularSize = new System.Drawing.Size(985, 612);
			this.tabModello.SelectedPage = this.UiTabPageDati;
			this.tabModello.Size = new System.Drawing.Size(985, 612);
			this.tabModello.TabIndex = 0;
			// 
			// UiTabPageDati
			// 
			this.UiTabPageDati.Caption = "Dati generali e anagrafici dichiarazione";
			this.UiTabPageDati.Controls.Add(this.GroupControl5);
			this.UiTabPageDati.Controls.Add(this.GroupControl1);
			this.UiTabPageDati.Controls.Add(this.GroupControl4);
			this.UiTabPageDati.Controls.Add(this.GroupControl3);
			this.UiTabPageDati.Controls.Add(this.GroupControl2);
			this.UiTabPageDati.Controls.Add(this.grpTipoModello);
			this.UiTabPageDati.Name = "UiTabPageDati";
			this.UiTabPageDati.Size = new System.Drawing.Size(985, 579);
			// 
			// GroupControl5
			// 
			this.GroupControl5.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl5.Controls.Add(this.optTIPO_IMPEGNO_2);
			this.GroupControl5.Controls.Add(this.optTIPO_IMPEGNO_1);
			this.GroupControl5.Controls.Add(this.txtFIRMASTINT);
			this.GroupControl5.Controls.Add(this.txtDATAIMPEGNO);
			this.GroupControl5.Controls.Add(this.Label28);
			this.GroupControl5.Controls.Add(this.Label4);
			this.GroupControl5.Controls.Add(this.lblINTCF);
			this.GroupControl5.Controls.Add(this.Label30);
			this.GroupControl5.Location = new System.Drawing.Point(12, 465);
			this.GroupControl5.Name = "GroupControl5";
			this.GroupControl5.Size = new System.Drawing.Size(961, 108);
			this.GroupControl5.TabIndex = 5;
			this.GroupControl5.Text = "FIRMA";
			// 
			// optTIPO_IMPEGNO_2
			// 
			this.optTIPO_IMPEGNO_2.AutoSize = true;
			this.optTIPO_IMPEGNO_2.Location = new System.Drawing.Point(588, 72);
			this.optTIPO_IMPEGNO_2.Name = "optTIPO_IMPEGNO_2";
			this.optTIPO_IMPEGNO_2.Size = new System.Drawing.Size(229, 17);
			this.optTIPO_IMPEGNO_2.TabIndex = 7;
			this.optTIPO_IMPEGNO_2.Text = "(2) Com. predisposta da chi effettua l\'invio";
			this.optTIPO_IMPEGNO_2.UseVisualStyleBackColor = true;
			// 
			// optTIPO_IMPEGNO_1
			// 
			this.optTIPO_IMPEGNO_1.AutoSize = true;
			this.optTIPO_IMPEGNO_1.Checked = true;
			this.optTIPO_IMPEGNO_1.Location = new System.Drawing.Point(329, 72);
			this.optTIPO_IMPEGNO_1.Name = "optTIPO_IMPEGNO_1";
			this.optTIPO_IMPEGNO_1.Size = new System.Drawing.Size(253, 17);
			this.optTIPO_IMPEGNO_1.TabIndex = 6;
			this.optTIPO_IMPEGNO_1.TabStop = true;
			this.optTIPO_IMPEGNO_1.Text = "(1) Comunicazione predisposta dal contribuente";
			this.optTIPO_IMPEGNO_1.UseVisualStyleBackColor = true;
			// 
			// txtFIRMASTINT
			// 
			this.txtFIRMASTINT.Location = new System.Drawing.Point(10, 71);
			this.txtFIRMASTINT.Name = "txtFIRMASTINT";
			this.txtFIRMASTINT.Properties.MaxLength = 30;
			this.txtFIRMASTINT.Size = new System.Drawing.Size(311, 20);
			this.txtFIRMASTINT.TabIndex = 5;
			// 
			// txtDATAIMPEGNO
			// 
			this.txtDATAIMPEGNO.EditValue = "";
			this.txtDATAIMPEGNO.Location = new System.Drawing.Point(442, 26);
			this.txtDATAIMPEGNO.Name = "txtDATAIMPEGNO";
			this.txtDATAIMPEGNO.Properties.MaskSettings.Set("MaskManagerType", typeof(DevExpress.Data.Mask.SimpleMaskManager));
			this.txtDATAIMPEGNO.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True");
			this.txtDATAIMPEGNO.Properties.MaskSettings.Set("mask", "00/00/0000");
			this.txtDATAIMPEGNO.Properties.MaxLength = 10;
			this.txtDATAIMPEGNO.Size = new System.Drawing.Size(103, 20);
			this.txtDATAIMPEGNO.TabIndex = 3;
			// 
			// Label28
			// 
			this.Label28.AutoSize = true;
			this.Label28.BackColor = System.Drawing.Color.Transparent;
			this.Label28.Font = new System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label28.Location = new System.Drawing.Point(7, 55);
			this.Label28.Name = "Label28";
			this.Label28.Size = new System.Drawing.Size(218, 13);
			this.Label28.TabIndex = 4;
			this.Label28.Text = "Firma in stampa dell\'intermediario (facoltativo)";
			this.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label4
			// 
			this.Label4.AutoSize = true;
			this.Label4.BackColor = System.Drawing.Color.Transparent;
			this.Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label4.Location = new System.Drawing.Point(345, 29);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(91, 13);
			this.Label4.TabIndex = 2;
			this.Label4.Text = "Data dell\'impegno";
			this.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// lblINTCF
			// 
			this.lblINTCF.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblINTCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblINTCF.Location = new System.Drawing.Point(161, 26);
			this.lblINTCF.Name = "lblINTCF";
			this.lblINTCF.Size = new System.Drawing.Size(160, 20);
			this.lblINTCF.TabIndex = 1;
			this.lblINTCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label30
			// 
			this.Label30.AutoSize = true;
			this.Label30.Location = new System.Drawing.Point(1, 30);
			this.Label30.Name = "Label30";
			this.Label30.Size = new System.Drawing.Size(159, 13);
			this.Label30.TabIndex = 0;
			this.Label30.Text = "Codice fiscale dell\'intermediario:";
			// 
			// GroupControl1
			// 
			this.GroupControl1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl1.Controls.Add(this.chkFIRMA);
			this.GroupControl1.Controls.Add(this.txtDATAFIRMA);
			this.GroupControl1.Controls.Add(this.Label29);
			this.GroupControl1.Controls.Add(this.txtFIRMAST);
			this.GroupControl1.Controls.Add(this.Label7);
			this.GroupControl1.Location = new System.Drawing.Point(12, 404);
			this.GroupControl1.Name = "GroupControl1";
			this.GroupControl1.Size = new System.Drawing.Size(961, 55);
			this.GroupControl1.TabIndex = 4;
			this.GroupControl1.Text = "FIRMA";
			// 
			// chkFIRMA
			// 
			this.chkFIRMA.EditValue = true;
			this.chkFIRMA.Location = new System.Drawing.Point(8, 26);
			this.chkFIRMA.Name = "chkFIRMA";
			this.chkFIRMA.Properties.Caption = "Firmato";
			this.chkFIRMA.Size = new System.Drawing.Size(56, 20);
			this.chkFIRMA.TabIndex = 0;
			// 
			// txtDATAFIRMA
			// 
			this.txtDATAFIRMA.EditValue = "";
			this.txtDATAFIRMA.Location = new System.Drawing.Point(156, 26);
			this.txtDATAFIRMA.Name = "txtDATAFIRMA";
			this.txtDATAFIRMA.Properties.MaskSettings.Set("MaskManagerType", typeof(DevExpress.Data.Mask.SimpleMaskManager));
			this.txtDATAFIRMA.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True");
			this.txtDATAFIRMA.Properties.MaskSettings.Set("mask", "00/00/0000");
			this.txtDATAFIRMA.Properties.MaxLength = 10;
			this.txtDATAFIRMA.Size = new System.Drawing.Size(103, 20);
			this.txtDATAFIRMA.TabIndex = 2;
			// 
			// Label29
			// 
			this.Label29.AutoSize = true;
			this.Label29.BackColor = System.Drawing.Color.Transparent;
			this.Label29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label29.Location = new System.Drawing.Point(265, 29);
			this.Label29.Name = "Label29";
			this.Label29.Size = new System.Drawing.Size(210, 13);
			this.Label29.TabIndex = 3;
			this.Label29.Text = "Firma in stampa del dichiarante (facoltativo)";
			this.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtFIRMAST
			// 
			this.txtFIRMAST.Location = new System.Drawing.Point(481, 26);
			this.txtFIRMAST.Name = "txtFIRMAST";
			this.txtFIRMAST.Properties.MaxLength = 30;
			this.txtFIRMAST.Size = new System.Drawing.Size(233, 20);
			this.txtFIRMAST.TabIndex = 4;
			// 
			// Label7
			// 
			this.Label7.AutoSize = true;
			this.Label7.BackColor = System.Drawing.Color.Transparent;
			this.Label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label7.Location = new System.Drawing.Point(70, 29);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(80, 13);
			this.Label7.TabIndex = 1;
			this.Label7.Text = "Data della firma";
			this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// GroupControl4
			// 
			this.GroupControl4.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl4.Controls.Add(this.Label2);
			this.GroupControl4.Controls.Add(this.lblTEL);
			this.GroupControl4.Controls.Add(this.lblEMAIL);
			this.GroupControl4.Controls.Add(this.Label3);
			this.GroupControl4.Location = new System.Drawing.Point(12, 325);
			this.GroupControl4.Name = "GroupControl4";
			this.GroupControl4.Size = new System.Drawing.Size(961, 73);
			this.GroupControl4.TabIndex = 3;
			this.GroupControl4.Text = "RECAPITI";
			// 
			// Label2
			// 
			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(5, 32);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(72, 13);
			this.Label2.TabIndex = 0;
			this.Label2.Text = "Telefono, fax";
			// 
			// lblTEL
			// 
			this.lblTEL.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblTEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblTEL.Location = new System.Drawing.Point(8, 45);
			this.lblTEL.Name = "lblTEL";
			this.lblTEL.Size = new System.Drawing.Size(340, 20);
			this.lblTEL.TabIndex = 1;
			this.lblTEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// lblEMAIL
			// 
			this.lblEMAIL.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblEMAIL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblEMAIL.Location = new System.Drawing.Point(354, 45);
			this.lblEMAIL.Name = "lblEMAIL";
			this.lblEMAIL.Size = new System.Drawing.Size(585, 20);
			this.lblEMAIL.TabIndex = 3;
			this.lblEMAIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label3
			// 
			this.Label3.AutoSize = true;
			this.Label3.Location = new System.Drawing.Point(351, 32);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(142, 13);
			this.Label3.TabIndex = 2;
			this.Label3.Text = "Indirizzo di posta elettronica";
			// 
			// GroupControl3
			// 
			this.GroupControl3.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl3.Controls.Add(this.Label43);
			this.GroupControl3.Controls.Add(this.Label36);
			this.GroupControl3.Controls.Add(this.lblRSESSO);
			this.GroupControl3.Controls.Add(this.lblRPRNASCITA);
			this.GroupControl3.Controls.Add(this.Label6);
			this.GroupControl3.Controls.Add(this.lblRCODICECARICA);
			this.GroupControl3.Controls.Add(this.Label8);
			this.GroupControl3.Controls.Add(this.Label41);
			this.GroupControl3.Controls.Add(this.lblRCFSOC);
			this.GroupControl3.Controls.Add(this.lblRDATANASCITA);
			this.GroupControl3.Controls.Add(this.Label11);
			this.GroupControl3.Controls.Add(this.Label39);
			this.GroupControl3.Controls.Add(this.lblRCF);
			this.GroupControl3.Controls.Add(this.Label13);
			this.GroupControl3.Controls.Add(this.lblRCOMUNENASCITA);
			this.GroupControl3.Controls.Add(this.lblRDenominazione);
			this.GroupControl3.Location = new System.Drawing.Point(12, 195);
			this.GroupControl3.Name = "GroupControl3";
			this.GroupControl3.Size = new System.Drawing.Size(961, 125);
			this.GroupControl3.TabIndex = 2;
			this.GroupControl3.Text = "DATI RELATIVI AL RAPPRESENTANTE FIRMATARIO DELLA DICHIARAZIONE";
			// 
			// Label43
			// 
			this.Label43.AutoSize = true;
			this.Label43.Location = new System.Drawing.Point(519, 87);
			this.Label43.Name = "Label43";
			this.Label43.Size = new System.Drawing.Size(82, 13);
			this.Label43.TabIndex = 15;
			this.Label43.Text = "Provincia (sigla)";
			// 
			// Label36
			// 
			this.Label36.AutoSize = true;
			this.Label36.Location = new System.Drawing.Point(611, 54);
			this.Label36.Name = "Label36";
			this.Label36.Size = new System.Drawing.Size(64, 13);
			this.Label36.TabIndex = 8;
			this.Label36.Text = "Sesso (M/F)";
			// 
			// lblRSESSO
			// 
			this.lblRSESSO.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRSESSO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRSESSO.Location = new System.Drawing.Point(629, 67);
			this.lblRSESSO.Name = "lblRSESSO";
			this.lblRSESSO.Size = new System.Drawing.Size(30, 20);
			this.lblRSESSO.TabIndex = 9;
			this.lblRSESSO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblRPRNASCITA
			// 
			this.lblRPRNASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRPRNASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRPRNASCITA.Location = new System.Drawing.Point(522, 100);
			this.lblRPRNASCITA.Name = "lblRPRNASCITA";
			this.lblRPRNASCITA.Size = new System.Drawing.Size(78, 20);
			this.lblRPRNASCITA.TabIndex = 0;
			this.lblRPRNASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label6
			// 
			this.Label6.AutoSize = true;
			this.Label6.Location = new System.Drawing.Point(251, 34);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(70, 13);
			this.Label6.TabIndex = 2;
			this.Label6.Text = "Codice carica";
			// 
			// lblRCODICECARICA
			// 
			this.lblRCODICECARICA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRCODICECARICA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRCODICECARICA.Location = new System.Drawing.Point(329, 30);
			this.lblRCODICECARICA.Name = "lblRCODICECARICA";
			this.lblRCODICECARICA.Size = new System.Drawing.Size(30, 20);
			this.lblRCODICECARICA.TabIndex = 3;
			this.lblRCODICECARICA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label8
			// 
			this.Label8.AutoSize = true;
			this.Label8.Location = new System.Drawing.Point(379, 34);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(199, 13);
			this.Label8.TabIndex = 4;
			this.Label8.Text = "Codice fiscale società o ente dichiarante";
			// 
			// Label41
			// 
			this.Label41.AutoSize = true;
			this.Label41.Location = new System.Drawing.Point(7, 87);
			this.Label41.Name = "Label41";
			this.Label41.Size = new System.Drawing.Size(78, 13);
			this.Label41.TabIndex = 10;
			this.Label41.Text = "Data di nascita";
			// 
			// lblRCFSOC
			// 
			this.lblRCFSOC.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRCFSOC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRCFSOC.Location = new System.Drawing.Point(583, 30);
			this.lblRCFSOC.Name = "lblRCFSOC";
			this.lblRCFSOC.Size = new System.Drawing.Size(160, 20);
			this.lblRCFSOC.TabIndex = 5;
			this.lblRCFSOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// lblRDATANASCITA
			// 
			this.lblRDATANASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRDATANASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRDATANASCITA.Location = new System.Drawing.Point(8, 100);
			this.lblRDATANASCITA.Name = "lblRDATANASCITA";
			this.lblRDATANASCITA.Size = new System.Drawing.Size(100, 20);
			this.lblRDATANASCITA.TabIndex = 11;
			this.lblRDATANASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label11
			// 
			this.Label11.AutoSize = true;
			this.Label11.Location = new System.Drawing.Point(5, 34);
			this.Label11.Name = "Label11";
			this.Label11.Size = new System.Drawing.Size(76, 13);
			this.Label11.TabIndex = 0;
			this.Label11.Text = "Codice fiscale:";
			// 
			// Label39
			// 
			this.Label39.AutoSize = true;
			this.Label39.Location = new System.Drawing.Point(113, 87);
			this.Label39.Name = "Label39";
			this.Label39.Size = new System.Drawing.Size(178, 13);
			this.Label39.TabIndex = 13;
			this.Label39.Text = "Comune (o Stato estero) di nascita.";
			// 
			// lblRCF
			// 
			this.lblRCF.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRCF.Location = new System.Drawing.Point(85, 30);
			this.lblRCF.Name = "lblRCF";
			this.lblRCF.Size = new System.Drawing.Size(160, 20);
			this.lblRCF.TabIndex = 1;
			this.lblRCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label13
			// 
			this.Label13.AutoSize = true;
			this.Label13.Location = new System.Drawing.Point(5, 54);
			this.Label13.Name = "Label13";
			this.Label13.Size = new System.Drawing.Size(91, 13);
			this.Label13.TabIndex = 6;
			this.Label13.Text = "Cognome e Nome";
			// 
			// lblRCOMUNENASCITA
			// 
			this.lblRCOMUNENASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRCOMUNENASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRCOMUNENASCITA.Location = new System.Drawing.Point(116, 100);
			this.lblRCOMUNENASCITA.Name = "lblRCOMUNENASCITA";
			this.lblRCOMUNENASCITA.Size = new System.Drawing.Size(400, 20);
			this.lblRCOMUNENASCITA.TabIndex = 14;
			this.lblRCOMUNENASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// lblRDenominazione
			// 
			this.lblRDenominazione.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblRDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblRDenominazione.Location = new System.Drawing.Point(8, 67);
			this.lblRDenominazione.Name = "lblRDenominazione";
			this.lblRDenominazione.Size = new System.Drawing.Size(600, 20);
			this.lblRDenominazione.TabIndex = 7;
			this.lblRDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// GroupControl2
			// 
			this.GroupControl2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl2.Controls.Add(this.Label35);
			this.GroupControl2.Controls.Add(this.Label17);
			this.GroupControl2.Controls.Add(this.lblPRNASCITA);
			this.GroupControl2.Controls.Add(this.lblSESSO);
			this.GroupControl2.Controls.Add(this.Label1);
			this.GroupControl2.Controls.Add(this.lblPIVA);
			this.GroupControl2.Controls.Add(this.Label31);
			this.GroupControl2.Controls.Add(this.lblDATANASCITA);
			this.GroupControl2.Controls.Add(this.Label33);
			this.GroupControl2.Controls.Add(this.lblCOMUNENASCITA);
			this.GroupControl2.Controls.Add(this.Label5);
			this.GroupControl2.Controls.Add(this.lblCF);
			this.GroupControl2.Controls.Add(this.Label10);
			this.GroupControl2.Controls.Add(this.lblDenominazione);
			this.GroupControl2.Location = new System.Drawing.Point(12, 63);
			this.GroupControl2.Name = "GroupControl2";
			this.GroupControl2.Size = new System.Drawing.Size(961, 126);
			this.GroupControl2.TabIndex = 1;
			this.GroupControl2.Text = "DATI DEL DICHIARANTE";
			// 
			// Label35
			// 
			this.Label35.AutoSize = true;
			this.Label35.Location = new System.Drawing.Point(519, 85);
			this.Label35.Name = "Label35";
			this.Label35.Size = new System.Drawing.Size(82, 13);
			this.Label35.TabIndex = 12;
			this.Label35.Text = "Provincia (sigla)";
			// 
			// Label17
			// 
			this.Label17.AutoSize = true;
			this.Label17.Location = new System.Drawing.Point(611, 52);
			this.Label17.Name = "Label17";
			this.Label17.Size = new System.Drawing.Size(64, 13);
			this.Label17.TabIndex = 6;
			this.Label17.Text = "Sesso (M/F)";
			// 
			// lblPRNASCITA
			// 
			this.lblPRNASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblPRNASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblPRNASCITA.Location = new System.Drawing.Point(522, 98);
			this.lblPRNASCITA.Name = "lblPRNASCITA";
			this.lblPRNASCITA.Size = new System.Drawing.Size(78, 20);
			this.lblPRNASCITA.TabIndex = 13;
			this.lblPRNASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblSESSO
			// 
			this.lblSESSO.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblSESSO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblSESSO.Location = new System.Drawing.Point(629, 65);
			this.lblSESSO.Name = "lblSESSO";
			this.lblSESSO.Size = new System.Drawing.Size(30, 20);
			this.lblSESSO.TabIndex = 7;
			this.lblSESSO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label1
			// 
			this.Label1.AutoSize = true;
			this.Label1.Location = new System.Drawing.Point(251, 35);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(63, 13);
			this.Label1.TabIndex = 2;
			this.Label1.Text = "Partita IVA:";
			// 
			// lblPIVA
			// 
			this.lblPIVA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblPIVA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblPIVA.Location = new System.Drawing.Point(314, 31);
			this.lblPIVA.Name = "lblPIVA";
			this.lblPIVA.Size = new System.Drawing.Size(160, 20);
			this.lblPIVA.TabIndex = 3;
			this.lblPIVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label31
			// 
			this.Label31.AutoSize = true;
			this.Label31.Location = new System.Drawing.Point(7, 85);
			this.Label31.Name = "Label31";
			this.Label31.Size = new System.Drawing.Size(78, 13);
			this.Label31.TabIndex = 8;
			this.Label31.Text = "Data di nascita";
			// 
			// lblDATANASCITA
			// 
			this.lblDATANASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblDATANASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblDATANASCITA.Location = new System.Drawing.Point(8, 98);
			this.lblDATANASCITA.Name = "lblDATANASCITA";
			this.lblDATANASCITA.Size = new System.Drawing.Size(100, 20);
			this.lblDATANASCITA.TabIndex = 9;
			this.lblDATANASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label33
			// 
			this.Label33.AutoSize = true;
			this.Label33.Location = new System.Drawing.Point(118, 85);
			this.Label33.Name = "Label33";
			this.Label33.Size = new System.Drawing.Size(178, 13);
			this.Label33.TabIndex = 10;
			this.Label33.Text = "Comune (o Stato estero) di nascita.";
			// 
			// lblCOMUNENASCITA
			// 
			this.lblCOMUNENASCITA.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblCOMUNENASCITA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblCOMUNENASCITA.Location = new System.Drawing.Point(116, 98);
			this.lblCOMUNENASCITA.Name = "lblCOMUNENASCITA";
			this.lblCOMUNENASCITA.Size = new System.Drawing.Size(400, 20);
			this.lblCOMUNENASCITA.TabIndex = 11;
			this.lblCOMUNENASCITA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label5
			// 
			this.Label5.AutoSize = true;
			this.Label5.Location = new System.Drawing.Point(5, 32);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(76, 13);
			this.Label5.TabIndex = 0;
			this.Label5.Text = "Codice fiscale:";
			// 
			// lblCF
			// 
			this.lblCF.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblCF.Location = new System.Drawing.Point(85, 28);
			this.lblCF.Name = "lblCF";
			this.lblCF.Size = new System.Drawing.Size(160, 20);
			this.lblCF.TabIndex = 1;
			this.lblCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label10
			// 
			this.Label10.AutoSize = true;
			this.Label10.Location = new System.Drawing.Point(5, 52);
			this.Label10.Name = "Label10";
			this.Label10.Size = new System.Drawing.Size(257, 13);
			this.Label10.TabIndex = 4;
			this.Label10.Text = "Cognome e Nome o Denominazione/Ragione sociale:";
			// 
			// lblDenominazione
			// 
			this.lblDenominazione.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblDenominazione.Location = new System.Drawing.Point(8, 65);
			this.lblDenominazione.Name = "lblDenominazione";
			this.lblDenominazione.Size = new System.Drawing.Size(600, 20);
			this.lblDenominazione.TabIndex = 5;
			this.lblDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// grpTipoModello
			// 
			this.grpTipoModello.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.grpTipoModello.Controls.Add(this.lblAnomalia);
			this.grpTipoModello.Controls.Add(this.lblDATACREAZIONEMOD);
			this.grpTipoModello.Controls.Add(this.lblID);
			this.grpTipoModello.Controls.Add(this.txtNUMERO);
			this.grpTipoModello.Location = new System.Drawing.Point(12, 3);
			this.grpTipoModello.Name = "grpTipoModello";
			this.grpTipoModello.Size = new System.Drawing.Size(961, 54);
			this.grpTipoModello.TabIndex = 0;
			this.grpTipoModello.Text = "N. da cui iniziare la generazione";
			// 
			// lblAnomalia
			// 
			this.lblAnomalia.AutoSize = true;
			this.lblAnomalia.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblAnomalia.ForeColor = System.Drawing.Color.Red;
			this.lblAnomalia.Location = new System.Drawing.Point(156, 29);
			this.lblAnomalia.Name = "lblAnomalia";
			this.lblAnomalia.Size = new System.Drawing.Size(127, 13);
			this.lblAnomalia.TabIndex = 1;
			this.lblAnomalia.Text = "Presenza di anomalie";
			this.lblAnomalia.Visible = false;
			// 
			// lblDATACREAZIONEMOD
			// 
			this.lblDATACREAZIONEMOD.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblDATACREAZIONEMOD.Location = new System.Drawing.Point(540, 27);
			this.lblDATACREAZIONEMOD.Name = "lblDATACREAZIONEMOD";
			this.lblDATACREAZIONEMOD.Size = new System.Drawing.Size(67, 18);
			this.lblDATACREAZIONEMOD.TabIndex = 2;
			this.lblDATACREAZIONEMOD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.lblDATACREAZIONEMOD.Visible = false;
			// 
			// lblID
			// 
			this.lblID.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblID.Location = new System.Drawing.Point(613, 29);
			this.lblID.Name = "lblID";
			this.lblID.Size = new System.Drawing.Size(67, 18);
			this.lblID.TabIndex = 3;
			this.lblID.Text = "0";
			this.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.lblID.Visible = false;
			// 
			// txtNUMERO
			// 
			this.txtNUMERO.EditValue = "";
			this.txtNUMERO.Location = new System.Drawing.Point(16, 26);
			this.txtNUMERO.Name = "txtNUMERO";
			this.txtNUMERO.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
			this.txtNUMERO.Properties.Appearance.Options.UseFont = true;
			this.txtNUMERO.Properties.Appearance.Options.UseTextOptions = true;
			this.txtNUMERO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
			this.txtNUMERO.Properties.MaskSettings.Set("MaskManagerType", typeof(DevExpress.Data.Mask.NumericMaskManager));
			this.txtNUMERO.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False");
			this.txtNUMERO.Properties.MaskSettings.Set("mask", "d");
			this.txtNUMERO.Size = new System.Drawing.Size(134, 20);
			this.txtNUMERO.TabIndex = 0;
			// 
			// UiTabPageDichiarazione
			// 
			this.UiTabPageDichiarazione.Caption = "Dichiarazione";
			this.UiTabPageDichiarazione.Controls.Add(this.GroupControl8);
			this.UiTabPageDichiarazione.Controls.Add(this.GroupControl7);
			this.UiTabPageDichiarazione.Controls.Add(this.grpDichiarazione);
			this.UiTabPageDichiarazione.Name = "UiTabPageDichiarazione";
			this.UiTabPageDichiarazione.Size = new System.Drawing.Size(985, 579);
			// 
			// GroupControl8
			// 
			this.GroupControl8.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl8.Controls.Add(this.GroupControl10);
			this.GroupControl8.Controls.Add(this.chkDOGANA);
			this.GroupControl8.Location = new System.Drawing.Point(12, 284);
			this.GroupControl8.Name = "GroupControl8";
			this.GroupControl8.Size = new System.Drawing.Size(961, 218);
			this.GroupControl8.TabIndex = 2;
			this.GroupControl8.Text = "DESTINATARIO DELLA DICHIARAZIONE";
			// 
			// GroupControl10
			// 
			this.GroupControl10.Controls.Add(this.cmdHelp);
			this.GroupControl10.Controls.Add(this.Label49);
			this.GroupControl10.Controls.Add(this.txtDESTPIVA);
			this.GroupControl10.Controls.Add(this.Label16);
			this.GroupControl10.Controls.Add(this.Label18);
			this.GroupControl10.Controls.Add(this.txtDESTDENOMINAZIONE);
			this.GroupControl10.Controls.Add(this.optSessoF);
			this.GroupControl10.Controls.Add(this.optSessoM);
			this.GroupControl10.Controls.Add(this.txtDESTNOME);
			this.GroupControl10.Controls.Add(this.txtDESTCOGNOME);
			this.GroupControl10.Controls.Add(this.Label19);
			this.GroupControl10.Controls.Add(this.Label20);
			this.GroupControl10.Controls.Add(this.Label24);
			this.GroupControl10.Controls.Add(this.txtDESTCF);
			this.GroupControl10.GroupStyle = DevExpress.Utils.GroupStyle.Light;
			this.GroupControl10.Location = new System.Drawing.Point(14, 52);
			this.GroupControl10.Name = "GroupControl10";
			this.GroupControl10.Size = new System.Drawing.Size(942, 153);
			this.GroupControl10.TabIndex = 1;
			this.GroupControl10.Text = "Altra parte contraente";
			// 
			// cmdHelp
			// 
			this.cmdHelp.ImageOptions.SvgImage = ((DevExpress.Utils.Svg.SvgImage)(resources.GetObject("cmdHelp.ImageOptions.SvgImage")));
			this.cmdHelp.Location = new System.Drawing.Point(15, 26);
			this.cmdHelp.Name = "cmdHelp";
			this.cmdHelp.Size = new System.Drawing.Size(43, 36);
			this.cmdHelp.TabIndex = 0;
			// 
			// Label49
			// 
			this.Label49.AutoSize = true;
			this.Label49.Location = new System.Drawing.Point(66, 65);
			this.Label49.Name = "Label49";
			this.Label49.Size = new System.Drawing.Size(162, 13);
			this.Label49.TabIndex = 5;
			this.Label49.Text = "Denominazione o ragione sociale";
			// 
			// txtDESTPIVA
			// 
			this.txtDESTPIVA.Location = new System.Drawing.Point(240, 42);
			this.txtDESTPIVA.Name = "txtDESTPIVA";
			this.txtDESTPIVA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
			this.txtDESTPIVA.Properties.MaxLength = 11;
			this.txtDESTPIVA.Size = new System.Drawing.Size(120, 20);
			this.txtDESTPIVA.TabIndex = 4;
			// 
			// Label16
			// 
			this.Label16.AutoSize = true;
			this.Label16.Location = new System.Drawing.Point(242, 26);
			this.Label16.Name = "Label16";
			this.Label16.Size = new System.Drawing.Size(59, 13);
			this.Label16.TabIndex = 3;
			this.Label16.Text = "Partita IVA";
			// 
			// Label18
			// 
			this.Label18.AutoSize = true;
			this.Label18.Location = new System.Drawing.Point(66, 26);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(74, 13);
			this.Label18.TabIndex = 1;
			this.Label18.Text = "Codice Fiscale";
			// 
			// txtDESTDENOMINAZIONE
			// 
			this.txtDESTDENOMINAZIONE.Location = new System.Drawing.Point(64, 81);
			this.txtDESTDENOMINAZIONE.Name = "txtDESTDENOMINAZIONE";
			this.txtDESTDENOMINAZIONE.Properties.MaxLength = 60;
			this.txtDESTDENOMINAZIONE.Size = new System.Drawing.Size(670, 20);
			this.txtDESTDENOMINAZIONE.TabIndex = 6;
			// 
			// optSessoF
			// 
			this.optSessoF.AutoSize = true;
			this.optSessoF.Location = new System.Drawing.Point(527, 121);
			this.optSessoF.Name = "optSessoF";
			this.optSessoF.Size = new System.Drawing.Size(31, 17);
			this.optSessoF.TabIndex = 12;
			this.optSessoF.Text = "F";
			this.optSessoF.UseVisualStyleBackColor = true;
			// 
			// optSessoM
			// 
			this.optSessoM.AutoSize = true;
			this.optSessoM.Location = new System.Drawing.Point(566, 121);
			this.optSessoM.Name = "optSessoM";
			this.optSessoM.Size = new System.Drawing.Size(33, 17);
			this.optSessoM.TabIndex = 18;
			this.optSessoM.Text = "M";
			this.optSessoM.UseVisualStyleBackColor = true;
			// 
			// txtDESTNOME
			// 
			this.txtDESTNOME.Location = new System.Drawing.Point(311, 120);
			this.txtDESTNOME.Name = "txtDESTNOME";
			this.txtDESTNOME.Properties.MaxLength = 20;
			this.txtDESTNOME.Size = new System.Drawing.Size(200, 20);
			this.txtDESTNOME.TabIndex = 10;
			// 
			// txtDESTCOGNOME
			// 
			this.txtDESTCOGNOME.Location = new System.Drawing.Point(64, 120);
			this.txtDESTCOGNOME.Name = "txtDESTCOGNOME";
			this.txtDESTCOGNOME.Properties.MaxLength = 24;
			this.txtDESTCOGNOME.Size = new System.Drawing.Size(240, 20);
			this.txtDESTCOGNOME.TabIndex = 8;
			// 
			// Label19
			// 
			this.Label19.AutoSize = true;
			this.Label19.Location = new System.Drawing.Point(524, 104);
			this.Label19.Name = "Label19";
			this.Label19.Size = new System.Drawing.Size(35, 13);
			this.Label19.TabIndex = 11;
			this.Label19.Text = "Sesso";
			// 
			// Label20
			// 
			this.Label20.AutoSize = true;
			this.Label20.Location = new System.Drawing.Point(66, 104);
			this.Label20.Name = "Label20";
			this.Label20.Size = new System.Drawing.Size(52, 13);
			this.Label20.TabIndex = 7;
			this.Label20.Text = "Cognome";
			// 
			// Label24
			// 
			this.Label24.AutoSize = true;
			this.Label24.Location = new System.Drawing.Point(315, 104);
			this.Label24.Name = "Label24";
			this.Label24.Size = new System.Drawing.Size(34, 13);
			this.Label24.TabIndex = 9;
			this.Label24.Text = "Nome";
			// 
			// txtDESTCF
			// 
			this.txtDESTCF.Location = new System.Drawing.Point(64, 42);
			this.txtDESTCF.Name = "txtDESTCF";
			this.txtDESTCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
			this.txtDESTCF.Properties.MaxLength = 16;
			this.txtDESTCF.Size = new System.Drawing.Size(170, 20);
			this.txtDESTCF.TabIndex = 2;
			// 
			// chkDOGANA
			// 
			this.chkDOGANA.Location = new System.Drawing.Point(14, 26);
			this.chkDOGANA.Name = "chkDOGANA";
			this.chkDOGANA.Properties.Caption = "Dogana";
			this.chkDOGANA.Size = new System.Drawing.Size(91, 20);
			this.chkDOGANA.TabIndex = 0;
			// 
			// GroupControl7
			// 
			this.GroupControl7.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.GroupControl7.Controls.Add(this.txtPROTOCOLLO2);
			this.GroupControl7.Controls.Add(this.Label12);
			this.GroupControl7.Controls.Add(this.txtPROTOCOLLO1);
			this.GroupControl7.Controls.Add(this.Label14);
			this.GroupControl7.Controls.Add(this.chkINTEGRATIVA);
			this.GroupControl7.Location = new System.Drawing.Point(12, 3);
			this.GroupControl7.Name = "GroupControl7";
			this.GroupControl7.Size = new System.Drawing.Size(961, 75);
			this.GroupControl7.TabIndex = 0;
			this.GroupControl7.Text = "INTEGRATIVA";
			// 
			// txtPROTOCOLLO2
			// 
			this.txtPROTOCOLLO2.EditValue = "";
			this.txtPROTOCOLLO2.Location = new System.Drawing.Point(314, 45);
			this.txtPROTOCOLLO2.Name = "txtPROTOCOLLO2";
			this.txtPROTOCOLLO2.Properties.Appearance.Options.UseTextOptions = true;
			this.txtPROTOCOLLO2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
			this.txtPROTOCOLLO2.Properties.MaxLength = 6;
			this.txtPROTOCOLLO2.Size = new System.Drawing.Size(70, 20);
			this.txtPROTOCOLLO2.TabIndex = 4;
			// 
			// Label12
			// 
			this.Label12.AutoSize = true;
			this.Label12.Location = new System.Drawing.Point(297, 48);
			this.Label12.Name = "Label12";
			this.Label12.Size = new System.Drawing.Size(11, 13);
			this.Label12.TabIndex = 3;
			this.Label12.Text = "-";
			// 
			// txtPROTOCOLLO1
			// 
			this.txtPROTOCOLLO1.EditValue = "";
			this.txtPROTOCOLLO1.Location = new System.Drawing.Point(107, 45);
			this.txtPROTOCOLLO1.Name = "txtPROTOCOLLO1";
			this.txtPROTOCOLLO1.Properties.Appearance.Options.UseTextOptions = true;
			this.txtPROTOCOLLO1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
			this.txtPROTOCOLLO1.Properties.MaxLength = 17;
			this.txtPROTOCOLLO1.Size = new System.Drawing.Size(180, 20);
			this.txtPROTOCOLLO1.TabIndex = 2;
			// 
			// Label14
			// 
			this.Label14.AutoSize = true;
			this.Label14.Location = new System.Drawing.Point(104, 29);
			this.Label14.Name = "Label14";
			this.Label14.Size = new System.Drawing.Size(130, 13);
			this.Label14.TabIndex = 1;
			this.Label14.Text = "Numero protocollo di invio";
			// 
			// chkINTEGRATIVA
			// 
			this.chkINTEGRATIVA.Location = new System.Drawing.Point(10, 45);
			this.chkINTEGRATIVA.Name = "chkINTEGRATIVA";
			this.chkINTEGRATIVA.Properties.Caption = "Integrativa";
			this.chkINTEGRATIVA.Size = new System.Drawing.Size(91, 20);
			this.chkINTEGRATIVA.TabIndex = 0;
			// 
			// grpDichiarazione
			// 
			this.grpDichiarazione.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.grpDichiarazione.Controls.Add(this.GroupControl6);
			this.grpDichiarazione.Controls.Add(this.txtDESCRIZIONEMERCE);
			this.grpDichiarazione.Controls.Add(this.Label22);
			this.grpDichiarazione.Controls.Add(this.lblANNODICHIARAZIONE);
			this.grpDichiarazione.Controls.Add(this.Label21);
			this.grpDichiarazione.Controls.Add(this.optIMPORTAZIONI);
			this.grpDichiarazione.Controls.Add(this.optACQUISTI);
			this.grpDichiarazione.Controls.Add(this.Label15);
			this.grpDichiarazione.Location = new System.Drawing.Point(12, 84);
			this.grpDichiarazione.Name = "grpDichiarazione";
			this.grpDichiarazione.Size = new System.Drawing.Size(961, 194);
			this.grpDichiarazione.TabIndex = 1;
			this.grpDichiarazione.Text = "DICHIARAZIONE";
			// 
			// GroupControl6
			// 
			this.GroupControl6.Controls.Add(this.txtIMPFINOACONCORRENZA);
			this.GroupControl6.Controls.Add(this.txtIMPOPERAZIONE);
			this.GroupControl6.Controls.Add(this.Label40);
			this.GroupControl6.Controls.Add(this.Label42);
			this.GroupControl6.Controls.Add(this.optDicRif2);
			this.GroupControl6.Controls.Add(this.optDicRif1);
			this.GroupControl6.Controls.Add(this.Label23);
			this.GroupControl6.Controls.Add(this.Label9);
			this.GroupControl6.GroupStyle = DevExpress.Utils.GroupStyle.Light;
			this.GroupControl6.Location = new System.Drawing.Point(5, 98);
			this.GroupControl6.Name = "GroupControl6";
			this.GroupControl6.Size = new System.Drawing.Size(426, 91);
			this.GroupControl6.TabIndex = 7;
			this.GroupControl6.Text = "LA DICHIARAZIONE SI RIFERISCE A:";
			// 
			// txtIMPFINOACONCORRENZA
			// 
			this.txtIMPFINOACONCORRENZA.EditValue = "0,00";
			this.txtIMPFINOACONCORRENZA.Location = new System.Drawing.Point(279, 53);
			this.txtIMPFINOACONCORRENZA.Name = "txtIMPFINOACONCORRENZA";
			this.txtIMPFINOACONCORRENZA.Properties.Appearance.Options.UseTextOptions = true;
			this.txtIMPFINOACONCORRENZA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
			this.txtIMPFINOACONCORRENZA.Properties.MaskSettings.Set("MaskManagerType", typeof(DevExpress.Data.Mask.NumericMaskManager));
			this.txtIMPFINOACONCORRENZA.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False");
			this.txtIMPFINOACONCORRENZA.Properties.MaskSettings.Set("mask", "n");
			this.txtIMPFINOACONCORRENZA.Properties.MaskSettings.Set("culture", "it");
			this.txtIMPFINOACONCORRENZA.Properties.UseMaskAsDisplayFormat = true;
			this.txtIMPFINOACONCORRENZA.Size = new System.Drawing.Size(120, 20);
			this.txtIMPFINOACONCORRENZA.TabIndex = 6;
			// 
			// txtIMPOPERAZIONE
			// 
			this.txtIMPOPERAZIONE.EditValue = "0,00";
			this.txtIMPOPERAZIONE.Enabled = false;
			this.txtIMPOPERAZIONE.Location = new System.Drawing.Point(279, 25);
			this.txtIMPOPERAZIONE.Name = "txtIMPOPERAZIONE";
			this.txtIMPOPERAZIONE.Properties.Appearance.Options.UseTextOptions = true;
			this.txtIMPOPERAZIONE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
			this.txtIMPOPERAZIONE.Properties.MaskSettings.Set("MaskManagerType", typeof(DevExpress.Data.Mask.NumericMaskManager));
			this.txtIMPOPERAZIONE.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False");
			this.txtIMPOPERAZIONE.Properties.MaskSettings.Set("mask", "n");
			this.txtIMPOPERAZIONE.Properties.MaskSettings.Set("culture", "it");
			this.txtIMPOPERAZIONE.Properties.UseMaskAsDisplayFormat = true;
			this.txtIMPOPERAZIONE.Size = new System.Drawing.Size(120, 20);
			this.txtIMPOPERAZIONE.TabIndex = 1;
			// 
			// Label40
			// 
			this.Label40.AutoSize = true;
			this.Label40.Location = new System.Drawing.Point(260, 30);
			this.Label40.Name = "Label40";
			this.Label40.Size = new System.Drawing.Size(13, 13);
			this.Label40.TabIndex = 2;
			this.Label40.Text = "1";
			// 
			// Label42
			// 
			this.Label42.AutoSize = true;
			this.Label42.Location = new System.Drawing.Point(260, 56);
			this.Label42.Name = "Label42";
			this.Label42.Size = new System.Drawing.Size(13, 13);
			this.Label42.TabIndex = 5;
			this.Label42.Text = "2";
			// 
			// optDicRif2
			// 
			this.optDicRif2.AutoSize = true;
			this.optDicRif2.Checked = true;
			this.optDicRif2.Location = new System.Drawing.Point(5, 54);
			this.optDicRif2.Name = "optDicRif2";
			this.optDicRif2.Size = new System.Drawing.Size(202, 17);
			this.optDicRif2.TabIndex = 4;
			this.optDicRif2.TabStop = true;
			this.optDicRif2.Text = "operazioni fino a concorrenza di euro";
			this.optDicRif2.UseVisualStyleBackColor = true;
			// 
			// optDicRif1
			// 
			this.optDicRif1.AutoSize = true;
			this.optDicRif1.Location = new System.Drawing.Point(5, 26);
			this.optDicRif1.Name = "optDicRif1";
			this.optDicRif1.Size = new System.Drawing.Size(249, 17);
			this.optDicRif1.TabIndex = 0;
			this.optDicRif1.Text = "una sola operazione per un importo fino a euro";
			this.optDicRif1.UseVisualStyleBackColor = true;
			// 
			// Label23
			// 
			this.Label23.AutoSize = true;
			this.Label23.Location = new System.Drawing.Point(6, 34);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(397, 13);
			this.Label23.TabIndex = 3;
			this.Label23.Text = "_________________________________________________________________";
			// 
			// Label9
			// 
			this.Label9.AutoSize = true;
			this.Label9.Location = new System.Drawing.Point(6, 63);
			this.Label9.Name = "Label9";
			this.Label9.Size = new System.Drawing.Size(397, 13);
			this.Label9.TabIndex = 7;
			this.Label9.Text = "_________________________________________________________________";
			// 
			// txtDESCRIZIONEMERCE
			// 
			this.txtDESCRIZIONEMERCE.Location = new System.Drawing.Point(192, 72);
			this.txtDESCRIZIONEMERCE.Name = "txtDESCRIZIONEMERCE";
			this.txtDESCRIZIONEMERCE.Properties.MaxLength = 100;
			this.txtDESCRIZIONEMERCE.Size = new System.Drawing.Size(624, 20);
			this.txtDESCRIZIONEMERCE.TabIndex = 5;
			// 
			// Label22
			// 
			this.Label22.AutoSize = true;
			this.Label22.Location = new System.Drawing.Point(5, 75);
			this.Label22.Name = "Label22";
			this.Label22.Size = new System.Drawing.Size(172, 13);
			this.Label22.TabIndex = 3;
			this.Label22.Text = "e chiedo di acquistare o importare ";
			// 
			// lblANNODICHIARAZIONE
			// 
			this.lblANNODICHIARAZIONE.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
			this.lblANNODICHIARAZIONE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.lblANNODICHIARAZIONE.Location = new System.Drawing.Point(393, 56);
			this.lblANNODICHIARAZIONE.Name = "lblANNODICHIARAZIONE";
			this.lblANNODICHIARAZIONE.Size = new System.Drawing.Size(38, 13);
			this.lblANNODICHIARAZIONE.TabIndex = 6;
			this.lblANNODICHIARAZIONE.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			// 
			// Label21
			// 
			this.Label21.AutoSize = true;
			this.Label21.Location = new System.Drawing.Point(200, 56);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(187, 13);
			this.Label21.TabIndex = 4;
			this.Label21.Text = "senza applicazione dell\'IVA nell\'ANNO ";
			// 
			// optIMPORTAZIONI
			// 
			this.optIMPORTAZIONI.AutoSize = true;
			this.optIMPORTAZIONI.Location = new System.Drawing.Point(94, 54);
			this.optIMPORTAZIONI.Name = "optIMPORTAZIONI";
			this.optIMPORTAZIONI.Size = new System.Drawing.Size(100, 17);
			this.optIMPORTAZIONI.TabIndex = 2;
			this.optIMPORTAZIONI.Text = "IMPORTAZIONI";
			this.optIMPORTAZIONI.UseVisualStyleBackColor = true;
			// 
			// optACQUISTI
			// 
			this.optACQUISTI.AutoSize = true;
			this.optACQUISTI.Checked = true;
			this.optACQUISTI.Location = new System.Drawing.Point(14, 54);
			this.optACQUISTI.Name = "optACQUISTI";
			this.optACQUISTI.Size = new System.Drawing.Size(74, 17);
			this.optACQUISTI.TabIndex = 1;
			this.optACQUISTI.TabStop = true;
			this.optACQUISTI.Text = "ACQUISTI";
			this.optACQUISTI.UseVisualStyleBackColor = true;
			// 
			// Label15
			// 
			this.Label15.AutoSize = true;
			this.Label15.Location = new System.Drawing.Point(5, 32);
			this.Label15.Name = "Label15";
			this.Label15.Size = new System.Drawing.Size(676, 13);
			this.Label15.TabIndex = 0;
			this.Label15.Text = "Intendo avvalermi della facoltà, prevista per i soggetti che hanno effettuato ces" +
    "sioni all\'importazione od operazioni assimilate, di effettuare ";
			// 
			// UiTabPageQuadroA
			// 
			this.UiTabPageQuadroA.Caption = "Quadro A - Plafond";
			this.UiTabPageQuadroA.Controls.Add(this.grpQA2);
			this.UiTabPageQuadroA.Controls.Add(this.grpQA1);
			this.UiTabPageQuadroA.Name = "UiTabPageQuadroA";
			this.UiTabPageQuadroA.Size = new System.Drawing.Size(985, 579);
			// 
			// grpQA2
			// 
			this.grpQA2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.grpQA2.Controls.Add(this.chkOPSTRAORDINARIE);
			this.grpQA2.Controls.Add(this.chkOPASSIMILATE);
			this.grpQA2.Controls.Add(this.chkCESSIONISANMARINO);
			this.grpQA2.Controls.Add(this.chkCESSIONIINTRA);
			this.grpQA2.Controls.Add(this.chkESPORTAZIONI);
			this.grpQA2.Controls.Add(this.Label51);
			this.grpQA2.Controls.Add(this.chkDICIVAPRESENTATA);
			this.grpQA2.Location = new System.Drawing.Point(12, 108);
			this.grpQA2.Name = "grpQA2";
			this.grpQA2.Size = new System.Drawing.Size(961, 122);
			this.grpQA2.TabIndex = 1;
			this.grpQA2.Text = "Operazioni che concorrono alla formazione del plafond";
			// 
			// chkOPSTRAORDINARIE
			// 
			this.chkOPSTRAORDINARIE.Location = new System.Drawing.Point(694, 66);
			this.chkOPSTRAORDINARIE.Name = "chkOPSTRAORDINARIE";
			this.chkOPSTRAORDINARIE.Properties.Caption = "Operazioni straordinarie (6)";
			this.chkOPSTRAORDINARIE.Size = new System.Drawing.Size(159, 20);
			this.chkOPSTRAORDINARIE.TabIndex = 6;
			// 
			// chkOPASSIMILATE
			// 
			this.chkOPASSIMILATE.Location = new System.Drawing.Point(542, 66);
			this.chkOPASSIMILATE.Name = "chkOPASSIMILATE";
			this.chkOPASSIMILATE.Properties.Caption = "Operazioni assimilate (5)";
			this.chkOPASSIMILATE.Size = new System.Drawing.Size(146, 20);
			this.chkOPASSIMILATE.TabIndex = 5;
			// 
			// chkCESSIONISANMARINO
			// 
			this.chkCESSIONISANMARINO.Location = new System.Drawing.Point(361, 66);
			this.chkCESSIONISANMARINO.Name = "chkCESSIONISANMARINO";
			this.chkCESSIONISANMARINO.Properties.Caption = "Cessioni verso San Marino (4)";
			this.chkCESSIONISANMARINO.Size = new System.Drawing.Size(175, 20);
			this.chkCESSIONISANMARINO.TabIndex = 4;
			// 
			// chkCESSIONIINTRA
			// 
			this.chkCESSIONIINTRA.Location = new System.Drawing.Point(187, 66);
			this.chkCESSIONIINTRA.Name = "chkCESSIONIINTRA";
			this.chkCESSIONIINTRA.Properties.Caption = "Cessioni intracomunitarie (3)";
			this.chkCESSIONIINTRA.Size = new System.Drawing.Size(168, 20);
			this.chkCESSIONIINTRA.TabIndex = 3;
			// 
			// chkESPORTAZIONI
			// 
			this.chkESPORTAZIONI.Location = new System.Drawing.Point(71, 66);
			this.chkESPORTAZIONI.Name = "chkESPORTAZIONI";
			this.chkESPORTAZIONI.Properties.Caption = "Esportazioni (2)";
			this.chkESPORTAZIONI.Size = new System.Drawing.Size(110, 20);
			this.chkESPORTAZIONI.TabIndex = 2;
			// 
			// Label51
			// 
			this.Label51.AutoSize = true;
			this.Label51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label51.Location = new System.Drawing.Point(17, 56);
			this.Label51.Name = "Label51";
			this.Label51.Size = new System.Drawing.Size(22, 13);
			this.Label51.TabIndex = 0;
			this.Label51.Text = "A2";
			// 
			// chkDICIVAPRESENTATA
			// 
			this.chkDICIVAPRESENTATA.Location = new System.Drawing.Point(71, 40);
			this.chkDICIVAPRESENTATA.Name = "chkDICIVAPRESENTATA";
			this.chkDICIVAPRESENTATA.Properties.Caption = "Dichiarazione annuale IVA presentata (1)";
			this.chkDICIVAPRESENTATA.Size = new System.Drawing.Size(269, 20);
			this.chkDICIVAPRESENTATA.TabIndex = 1;
			// 
			// grpQA1
			// 
			this.grpQA1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
			this.grpQA1.Controls.Add(this.optTIPOPLAFON_2);
			this.grpQA1.Controls.Add(this.optTIPOPLAFON_1);
			this.grpQA1.Controls.Add(this.Label50);
			this.grpQA1.Location = new System.Drawing.Point(12, 3);
			this.grpQA1.Name = "grpQA1";
			this.grpQA1.Size = new System.Drawing.Size(961, 99);
			this.grpQA1.TabIndex = 0;
			this.grpQA1.Text = "Tipo";
			// 
			// optTIPOPLAFON_2
			// 
			this.optTIPOPLAFON_2.AutoSize = true;
			this.optTIPOPLAFON_2.Location = new System.Drawing.Point(126, 44);
			this.optTIPOPLAFON_2.Name = "optTIPOPLAFON_2";
			this.optTIPOPLAFON_2.Size = new System.Drawing.Size(55, 17);
			this.optTIPOPLAFON_2.TabIndex = 2;
			this.optTIPOPLAFON_2.Text = "Mobile";
			this.optTIPOPLAFON_2.UseVisualStyleBackColor = true;
			// 
			// optTIPOPLAFON_1
			// 
			this.optTIPOPLAFON_1.AutoSize = true;
			this.optTIPOPLAFON_1.Checked = true;
			this.optTIPOPLAFON_1.Location = new System.Drawing.Point(71, 44);
			this.optTIPOPLAFON_1.Name = "optTIPOPLAFON_1";
			this.optTIPOPLAFON_1.Size = new System.Drawing.Size(49, 17);
			this.optTIPOPLAFON_1.TabIndex = 1;
			this.optTIPOPLAFON_1.TabStop = true;
			this.optTIPOPLAFON_1.Text = "Fisso";
			this.optTIPOPLAFON_1.UseVisualStyleBackColor = true;
			// 
			// Label50
			// 
			this.Label50.AutoSize = true;
			this.Label50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label50.Location = new System.Drawing.Point(17, 48);
			this.Label50.Name = "Label50";
			this.Label50.Size = new System.Drawing.Size(22, 13);
			this.Label50.TabIndex = 0;
			this.Label50.Text = "A1";
			// 
			// SplashScreenManager1
			// 
			this.SplashScreenManager1.ClosingDelay = 500;
			// 
			// frmModello
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(985, 699);
			this.Controls.Add(this.tabModello);
			this.Controls.Add(this.RibbonStatusBar);
			this.Controls.Add(this.RibbonControl);
			this.IconOptions.Image = global::DichiarazioniIntento2023.My.Resources.Resources.DI2023;
			this.Name = "frmModello";
			this.Ribbon = this.RibbonControl;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.StatusBar = this.RibbonStatusBar;
			this.Text = "Dichiarazione d\'Intento 2023";
			((System.ComponentModel.ISupportInitialize)this.RibbonControl).EndInit();
			((System.ComponentModel.ISupportInitialize)this.tabModello).EndInit();
			this.tabModello.ResumeLayout(false);
			this.UiTabPageDati.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.GroupControl5).EndInit();
			this.GroupControl5.ResumeLayout(false);
			this.GroupControl5.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.txtFIRMASTINT.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDATAIMPEGNO.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl1).EndInit();
			this.GroupControl1.ResumeLayout(false);
			this.GroupControl1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.chkFIRMA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDATAFIRMA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtFIRMAST.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl4).EndInit();
			this.GroupControl4.ResumeLayout(false);
			this.GroupControl4.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl3).EndInit();
			this.GroupControl3.ResumeLayout(false);
			this.GroupControl3.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl2).EndInit();
			this.GroupControl2.ResumeLayout(false);
			this.GroupControl2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.grpTipoModello).EndInit();
			this.grpTipoModello.ResumeLayout(false);
			this.grpTipoModello.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.txtNUMERO.Properties).EndInit();
			this.UiTabPageDichiarazione.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.GroupControl8).EndInit();
			this.GroupControl8.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.GroupControl10).EndInit();
			this.GroupControl10.ResumeLayout(false);
			this.GroupControl10.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.txtDESTPIVA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTDENOMINAZIONE.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTNOME.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTCOGNOME.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESTCF.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkDOGANA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.GroupControl7).EndInit();
			this.GroupControl7.ResumeLayout(false);
			this.GroupControl7.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.txtPROTOCOLLO2.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtPROTOCOLLO1.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkINTEGRATIVA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.grpDichiarazione).EndInit();
			this.grpDichiarazione.ResumeLayout(false);
			this.grpDichiarazione.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.GroupControl6).EndInit();
			this.GroupControl6.ResumeLayout(false);
			this.GroupControl6.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.txtIMPFINOACONCORRENZA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtIMPOPERAZIONE.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.txtDESCRIZIONEMERCE.Properties).EndInit();
			this.UiTabPageQuadroA.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.grpQA2).EndInit();
			this.grpQA2.ResumeLayout(false);
			this.grpQA2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.chkOPSTRAORDINARIE.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkOPASSIMILATE.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkCESSIONISANMARINO.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkCESSIONIINTRA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkESPORTAZIONI.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.chkDICIVAPRESENTATA.Properties).EndInit();
			((System.ComponentModel.ISupportInitialize)this.grpQA1).EndInit();
			this.grpQA1.ResumeLayout(false);
			this.grpQA1.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		internal DevExpress.XtraBars.Ribbon.RibbonStatusBar RibbonStatusBar;
		internal DevExpress.XtraBars.BarStaticItem BarStaticItemAzienda;
		internal DevExpress.XtraBars.Ribbon.RibbonControl RibbonControl;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemSalva;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemAziende;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemTelematico;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemPDF;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemElimina;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemInfo;
		internal DevExpress.XtraBars.BarButtonItem BarButtonItemAnagrafiche;
		internal DevExpress.XtraBars.Ribbon.RibbonPage RibbonPage1;
		internal DevExpress.XtraBars.Ribbon.RibbonPageGroup RibbonPageGroupSAE;
		internal DevExpress.XtraBars.Ribbon.RibbonPageGroup RibbonPageGroup1;
		internal System.Windows.Forms.FolderBrowserDialog FolderBrowserDialogCartellaSingoliFile;
		internal System.Windows.Forms.OpenFileDialog OpenFileDialog;
		internal DevExpress.XtraBars.Navigation.TabPane tabModello;
		internal DevExpress.XtraBars.Navigation.TabNavigationPage UiTabPageDati;
		internal DevExpress.XtraEditors.GroupControl GroupControl5;
		internal System.Windows.Forms.RadioButton optTIPO_IMPEGNO_2;
		internal System.Windows.Forms.RadioButton optTIPO_IMPEGNO_1;
		internal DevExpress.XtraEditors.TextEdit txtFIRMASTINT;
		internal DevExpress.XtraEditors.TextEdit txtDATAIMPEGNO;
		internal System.Windows.Forms.Label Label28;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.Label lblINTCF;
		internal System.Windows.Forms.Label Label30;
		internal DevExpress.XtraEditors.GroupControl GroupControl1;
		internal DevExpress.XtraEditors.CheckEdit chkFIRMA;
		internal DevExpress.XtraEditors.TextEdit txtDATAFIRMA;
		internal System.Windows.Forms.Label Label29;
		internal DevExpress.XtraEditors.TextEdit txtFIRMAST;
		internal System.Windows.Forms.Label Label7;
		internal DevExpress.XtraEditors.GroupControl GroupControl4;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.Label lblTEL;
		internal System.Windows.Forms.Label lblEMAIL;
		internal System.Windows.Forms.Label Label3;
		internal DevExpress.XtraEditors.GroupControl GroupControl3;
		internal System.Windows.Forms.Label Label43;
		internal System.Windows.Forms.Label Label36;
		internal System.Windows.Forms.Label lblRSESSO;
		internal System.Windows.Forms.Label lblRPRNASCITA;
		internal System.Windows.Forms.Label Label6;
		internal System.Windows.Forms.Label lblRCODICECARICA;
		internal System.Windows.Forms.Label Label8;
		internal System.Windows.Forms.Label Label41;
		internal System.Windows.Forms.Label lblRCFSOC;
		internal System.Windows.Forms.Label lblRDATANASCITA;
		internal System.Windows.Forms.Label Label11;
		internal System.Windows.Forms.Label Label39;
		internal System.Windows.Forms.Label lblRCF;
		internal System.Windows.Forms.Label Label13;
		internal System.Windows.Forms.Label lblRCOMUNENASCITA;
		internal System.Windows.Forms.Label lblRDenominazione;
		internal DevExpress.XtraEditors.GroupControl GroupControl2;
		internal System.Windows.Forms.Label Label35;
		internal System.Windows.Forms.Label Label17;
		internal System.Windows.Forms.Label lblPRNASCITA;
		internal System.Windows.Forms.Label lblSESSO;
		internal System.Windows.Forms.Label Label1;
		internal System.Windows.Forms.Label lblPIVA;
		internal System.Windows.Forms.Label Label31;
		internal System.Windows.Forms.Label lblDATANASCITA;
		internal System.Windows.Forms.Label Label33;
		internal System.Windows.Forms.Label lblCOMUNENASCITA;
		internal System.Windows.Forms.Label Label5;
		internal System.Windows.Forms.Label lblCF;
		internal System.Windows.Forms.Label Label10;
		internal System.Windows.Forms.Label lblDenominazione;
		internal DevExpress.XtraEditors.GroupControl grpTipoModello;
		internal System.Windows.Forms.Label lblAnomalia;
		internal System.Windows.Forms.Label lblDATACREAZIONEMOD;
		internal System.Windows.Forms.Label lblID;
		internal DevExpress.XtraEditors.TextEdit txtNUMERO;
		internal DevExpress.XtraBars.Navigation.TabNavigationPage UiTabPageDichiarazione;
		internal DevExpress.XtraEditors.GroupControl GroupControl8;
		internal DevExpress.XtraEditors.GroupControl GroupControl10;
		internal DevExpress.XtraEditors.SimpleButton cmdHelp;
		internal System.Windows.Forms.Label Label49;
		internal DevExpress.XtraEditors.TextEdit txtDESTPIVA;
		internal System.Windows.Forms.Label Label16;
		internal System.Windows.Forms.Label Label18;
		internal DevExpress.XtraEditors.TextEdit txtDESTDENOMINAZIONE;
		internal System.Windows.Forms.RadioButton optSessoF;
		internal System.Windows.Forms.RadioButton optSessoM;
		internal DevExpress.XtraEditors.TextEdit txtDESTNOME;
		internal DevExpress.XtraEditors.TextEdit txtDESTCOGNOME;
		internal System.Windows.Forms.Label Label19;
		internal System.Windows.Forms.Label Label20;
		internal System.Windows.Forms.Label Label24;
		internal DevExpress.XtraEditors.TextEdit txtDESTCF;
		internal DevExpress.XtraEditors.CheckEdit chkDOGANA;
		internal DevExpress.XtraEditors.GroupControl GroupControl7;
		internal DevExpress.XtraEditors.TextEdit txtPROTOCOLLO2;
		internal System.Windows.Forms.Label Label12;
		internal DevExpress.XtraEditors.TextEdit txtPROTOCOLLO1;
		internal System.Windows.Forms.Label Label14;
		internal DevExpress.XtraEditors.CheckEdit chkINTEGRATIVA;
		internal DevExpress.XtraEditors.GroupControl grpDichiarazione;
		internal DevExpress.XtraEditors.GroupControl GroupControl6;
		internal DevExpress.XtraEditors.TextEdit txtIMPFINOACONCORRENZA;
		internal DevExpress.XtraEditors.TextEdit txtIMPOPERAZIONE;
		internal System.Windows.Forms.Label Label40;
		internal System.Windows.Forms.Label Label42;
		internal System.Windows.Forms.RadioButton optDicRif2;
		internal System.Windows.Forms.RadioButton optDicRif1;
		internal System.Windows.Forms.Label Label23;
		internal System.Windows.Forms.Label Label9;
		internal DevExpress.XtraEditors.TextEdit txtDESCRIZIONEMERCE;
		internal System.Windows.Forms.Label Label22;
		internal System.Windows.Forms.Label lblANNODICHIARAZIONE;
		internal System.Windows.Forms.Label Label21;
		internal System.Windows.Forms.RadioButton optIMPORTAZIONI;
		internal System.Windows.Forms.RadioButton optACQUISTI;
		internal System.Windows.Forms.Label Label15;
		internal DevExpress.XtraBars.Navigation.TabNavigationPage UiTabPageQuadroA;
		internal DevExpress.XtraEditors.GroupControl grpQA2;
		internal DevExpress.XtraEditors.CheckEdit chkOPSTRAORDINARIE;
		internal DevExpress.XtraEditors.CheckEdit chkOPASSIMILATE;
		internal DevExpress.XtraEditors.CheckEdit chkCESSIONISANMARINO;
		internal DevExpress.XtraEditors.CheckEdit chkCESSIONIINTRA;
		internal DevExpress.XtraEditors.CheckEdit chkESPORTAZIONI;
		internal System.Windows.Forms.Label Label51;
		internal DevExpress.XtraEditors.CheckEdit chkDICIVAPRESENTATA;
		internal DevExpress.XtraEditors.GroupControl grpQA1;
		internal System.Windows.Forms.RadioButton optTIPOPLAFON_2;
		internal System.Windows.Forms.RadioButton optTIPOPLAFON_1;
		internal System.Windows.Forms.Label Label50;
		internal DevExpress.XtraSplashScreen.SplashScreenManager SplashScreenManager1;
	}
}
