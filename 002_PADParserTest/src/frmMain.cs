using System;

namespace PADParserTest
{
	public partial class frmMain
	{

		public frmMain()
		{
			// This must run first, since the control setters wire the click and link handlers.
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
			// Labels change only when the dialog returns OK; a cancelled pick leaves the previous
			// file's values on screen.
			if (dlgOpen.ShowDialog() == System.Windows.Forms.DialogResult.OK) {
				PribeVex.Net.PAD.PADManager X = new PribeVex.Net.PAD.PADManager();
				X.Load(dlgOpen.FileName);
				// The two address lines are joined by one space, which is left trailing when the
				// second is empty.
				lblCompanyAddress.Text = X.CompanyInformation.Address1 + " " + X.CompanyInformation.Address2;
				lblCompanyName.Text = X.CompanyInformation.CompanyName;
				lblCompanyWebAddress.Text = X.CompanyInformation.WebSiteURL;
				lblAuthorEmail.Text = X.CompanyInformation.ContactInformation.AuthorEmail;
				lblAuthorFirstName.Text = X.CompanyInformation.ContactInformation.AuthorFirstName;
				lblAuthorLastName.Text = X.CompanyInformation.ContactInformation.AuthorLastName;
				lblProductName.Text = X.ProgramInformation.Name;
				lblProductVersion.Text = X.ProgramInformation.Version;
				// The long date format follows the current culture, so the same file shows
				// differently on other systems.
				lblReleaseDate.Text = X.ProgramInformation.ReleaseDate.ToLongDateString();
				lblProductCost.Text = X.ProgramInformation.CostDollars;
				lblProductType.Text = X.ProgramInformation.Type;
				lblReleaseStatus.Text = X.ProgramInformation.ReleaseStatus;
			}
		}
	}
}
