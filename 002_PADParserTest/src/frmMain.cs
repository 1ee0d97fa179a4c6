using System;

namespace PADParserTest
{
	public partial class frmMain
	{

		public frmMain()
		{
			InitializeComponent();
		}

		private void lblCopy_Click(object sender, EventArgs e)
		{
			System.Diagnostics.Process.Start("www.sample-vendor.example");
		}

		private void txtAbout_LinkClicked(object sender, System.Windows.Forms.LinkClickedEventArgs e)
		{
			System.Diagnostics.Process.Start(e.LinkText);
		}

		private void btnSelectFile_Click(object sender, EventArgs e)
		{
			// Nothing changes if the dialog is cancelled.
			if (dlgOpen.ShowDialog() == System.Windows.Forms.DialogResult.OK) {
				PribeVex.Net.PAD.PADManager pad = new PribeVex.Net.PAD.PADManager();
				// Load has to run before any of the properties below are read.
				pad.Load(dlgOpen.FileName);
				// The two address lines are joined with a space, so if both are empty the label
				// still shows that space.
				lblCompanyAddress.Text = pad.CompanyInformation.Address1 + " " + pad.CompanyInformation.Address2;
				lblCompanyName.Text = pad.CompanyInformation.CompanyName;
				lblCompanyWebAddress.Text = pad.CompanyInformation.WebSiteURL;
				lblAuthorEmail.Text = pad.CompanyInformation.ContactInformation.AuthorEmail;
				lblAuthorFirstName.Text = pad.CompanyInformation.ContactInformation.AuthorFirstName;
				lblAuthorLastName.Text = pad.CompanyInformation.ContactInformation.AuthorLastName;
				lblProductName.Text = pad.ProgramInformation.Name;
				lblProductVersion.Text = pad.ProgramInformation.Version;
				// Shown in the current culture's long date format.
				lblReleaseDate.Text = pad.ProgramInformation.ReleaseDate.ToLongDateString();
				lblProductCost.Text = pad.ProgramInformation.CostDollars;
				lblProductType.Text = pad.ProgramInformation.Type;
				lblReleaseStatus.Text = pad.ProgramInformation.ReleaseStatus;
			}
		}
	}
}
