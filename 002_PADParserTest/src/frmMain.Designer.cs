using System;

namespace PADParserTest
{
	[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class frmMain : global::System.Windows.Forms.Form {
		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing) {
			try {
				if (disposing && components != null) {
					components.Dispose();
				}
			} finally {
				base.Dispose(disposing);
			}
		}

		//Required by the Windows Form Designer
		private global::System.ComponentModel.IContainer components;

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent() {
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain));
			this.tbMain = new global::System.Windows.Forms.TabControl();
			this.TabPage1 = new global::System.Windows.Forms.TabPage();
			this.txtAbout = new global::System.Windows.Forms.RichTextBox();
			this.lblCopy = new global::System.Windows.Forms.Label();
			this.lblHeader = new global::System.Windows.Forms.Label();
			this.TabPage2 = new global::System.Windows.Forms.TabPage();
			this.lblProductInformation = new global::System.Windows.Forms.Label();
			this.pnlCompanyInfo = new global::System.Windows.Forms.Panel();
			this.lblAuthorEmail = new global::System.Windows.Forms.Label();
			this.lblAuthorLastName = new global::System.Windows.Forms.Label();
			this.lblAuthorFirstName = new global::System.Windows.Forms.Label();
			this.lblCompanyWebAddress = new global::System.Windows.Forms.Label();
			this.lblCompanyAddress = new global::System.Windows.Forms.Label();
			this.lblCompanyName = new global::System.Windows.Forms.Label();
			this.Label4 = new global::System.Windows.Forms.Label();
			this.Label5 = new global::System.Windows.Forms.Label();
			this.Label6 = new global::System.Windows.Forms.Label();
			this.Label3 = new global::System.Windows.Forms.Label();
			this.Label2 = new global::System.Windows.Forms.Label();
			this.Label1 = new global::System.Windows.Forms.Label();
			this.lblCompanyInfo = new global::System.Windows.Forms.Label();
			this.btnSelectFile = new global::System.Windows.Forms.Button();
			this.dlgOpen = new global::System.Windows.Forms.OpenFileDialog();
			this.pnlProductInformation = new global::System.Windows.Forms.Panel();
			this.lblReleaseStatus = new global::System.Windows.Forms.Label();
			this.lblProductType = new global::System.Windows.Forms.Label();
			this.lblProductCost = new global::System.Windows.Forms.Label();
			this.lblReleaseDate = new global::System.Windows.Forms.Label();
			this.lblProductVersion = new global::System.Windows.Forms.Label();
			this.lblProductName = new global::System.Windows.Forms.Label();
			this.Label13 = new global::System.Windows.Forms.Label();
			this.Label14 = new global::System.Windows.Forms.Label();
			this.Label15 = new global::System.Windows.Forms.Label();
			this.Label16 = new global::System.Windows.Forms.Label();
			this.Label17 = new global::System.Windows.Forms.Label();
			this.Label18 = new global::System.Windows.Forms.Label();
			this.tbMain.SuspendLayout();
			this.TabPage1.SuspendLayout();
			this.TabPage2.SuspendLayout();
			this.pnlCompanyInfo.SuspendLayout();
			this.pnlProductInformation.SuspendLayout();
			this.SuspendLayout();
			//
			//tbMain
			//
			this.tbMain.Controls.Add(this.TabPage1);
			this.tbMain.Controls.Add(this.TabPage2);
			this.tbMain.Dock = global::System.Windows.Forms.DockStyle.Fill;
			this.tbMain.Location = new global::System.Drawing.Point(0, 0);
			this.tbMain.Name = "tbMain";
			this.tbMain.SelectedIndex = 0;
			this.tbMain.Size = new global::System.Drawing.Size(717, 386);
			this.tbMain.TabIndex = 0;
			//
			//TabPage1
			//
			this.TabPage1.Controls.Add(this.txtAbout);
			this.TabPage1.Controls.Add(this.lblCopy);
			this.TabPage1.Controls.Add(this.lblHeader);
			this.TabPage1.Location = new global::System.Drawing.Point(4, 22);
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Padding = new global::System.Windows.Forms.Padding(3);
			this.TabPage1.Size = new global::System.Drawing.Size(709, 360);
			this.TabPage1.TabIndex = 0;
			this.TabPage1.Text = "Info";
			this.TabPage1.UseVisualStyleBackColor = true;
			//
			//txtAbout
			//
			this.txtAbout.BackColor = global::System.Drawing.Color.White;
			this.txtAbout.Dock = global::System.Windows.Forms.DockStyle.Fill;
			this.txtAbout.Font = new global::System.Drawing.Font("Verdana", 10, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Convert.ToByte(204));
			this.txtAbout.ForeColor = global::System.Drawing.SystemColors.Desktop;
			this.txtAbout.Location = new global::System.Drawing.Point(3, 41);
			this.txtAbout.Name = "txtAbout";
			this.txtAbout.ReadOnly = true;
			this.txtAbout.Size = new global::System.Drawing.Size(703, 316);
			this.txtAbout.TabIndex = 2;
			this.txtAbout.Text = resources.GetString("txtAbout.Text");
			//
			//lblCopy
			//
			this.lblCopy.Cursor = global::System.Windows.Forms.Cursors.Hand;
			this.lblCopy.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.lblCopy.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 10, global::System.Drawing.FontStyle.Bold | global::System.Drawing.FontStyle.Underline, global::System.Drawing.GraphicsUnit.Point, Convert.ToByte(204));
			this.lblCopy.ForeColor = global::System.Drawing.SystemColors.Desktop;
			this.lblCopy.Location = new global::System.Drawing.Point(3, 22);
			this.lblCopy.Name = "lblCopy";
			this.lblCopy.Size = new global::System.Drawing.Size(703, 19);
			this.lblCopy.TabIndex = 1;
			this.lblCopy.Text = "(C) Sample Vendor 2007";
			this.lblCopy.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
			//
			//lblHeader
			//
			this.lblHeader.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.lblHeader.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 10, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, Convert.ToByte(204));
			this.lblHeader.ForeColor = global::System.Drawing.SystemColors.Desktop;
			this.lblHeader.Location = new global::System.Drawing.Point(3, 3);
			this.lblHeader.Name = "lblHeader";
			this.lblHeader.Size = new global::System.Drawing.Size(703, 19);
			this.lblHeader.TabIndex = 0;
			this.lblHeader.Text = "PAD Processing Demo";
			this.lblHeader.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
			//
			//TabPage2
			//
			this.TabPage2.Controls.Add(this.pnlProductInformation);
			this.TabPage2.Controls.Add(this.lblProductInformation);
			this.TabPage2.Controls.Add(this.pnlCompanyInfo);
			this.TabPage2.Controls.Add(this.lblCompanyInfo);
			this.TabPage2.Controls.Add(this.btnSelectFile);
			this.TabPage2.Location = new global::System.Drawing.Point(4, 22);
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Padding = new global::System.Windows.Forms.Padding(3);
			this.TabPage2.Size = new global::System.Drawing.Size(709, 360);
			this.TabPage2.TabIndex = 1;
			this.TabPage2.Text = "PAD Processing";
			this.TabPage2.UseVisualStyleBackColor = true;
			//
			//lblProductInformation
			//
			this.lblProductInformation.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.lblProductInformation.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 10, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, Convert.ToByte(204));
			this.lblProductInformation.ForeColor = global::System.Drawing.SystemColors.Desktop;
			this.lblProductInformation.Location = new global::System.Drawing.Point(3, 145);
			this.lblProductInformation.Name = "lblProductInformation";
			this.lblProductInformation.Size = new global::System.Drawing.Size(703, 19);
			this.lblProductInformation.TabIndex = 14;
			this.lblProductInformation.Text = "Product Information";
			this.lblProductInformation.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
			//
			//pnlCompanyInfo
			//
			this.pnlCompanyInfo.Controls.Add(this.lblAuthorEmail);
			this.pnlCompanyInfo.Controls.Add(this.lblAuthorLastName);
			this.pnlCompanyInfo.Controls.Add(this.lblAuthorFirstName);
			this.pnlCompanyInfo.Controls.Add(this.lblCompanyWebAddress);
			this.pnlCompanyInfo.Controls.Add(this.lblCompanyAddress);
			this.pnlCompanyInfo.Controls.Add(this.lblCompanyName);
			this.pnlCompanyInfo.Controls.Add(this.Label4);
			this.pnlCompanyInfo.Controls.Add(this.Label5);
			this.pnlCompanyInfo.Controls.Add(this.Label6);
			this.pnlCompanyInfo.Controls.Add(this.Label3);
			this.pnlCompanyInfo.Controls.Add(this.Label2);
			this.pnlCompanyInfo.Controls.Add(this.Label1);
			this.pnlCompanyInfo.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.pnlCompanyInfo.Location = new global::System.Drawing.Point(3, 45);
			this.pnlCompanyInfo.Name = "pnlCompanyInfo";
			this.pnlCompanyInfo.Size = new global::System.Drawing.Size(703, 100);
			this.pnlCompanyInfo.TabIndex = 15;
			//
			//lblAuthorEmail
			//
			this.lblAuthorEmail.AutoSize = true;
			this.lblAuthorEmail.Location = new global::System.Drawing.Point(438, 62);
			this.lblAuthorEmail.Name = "lblAuthorEmail";
			this.lblAuthorEmail.Size = new global::System.Drawing.Size(0, 13);
			this.lblAuthorEmail.TabIndex = 25;
			//
			//lblAuthorLastName
			//
			this.lblAuthorLastName.AutoSize = true;
			this.lblAuthorLastName.Location = new global::System.Drawing.Point(438, 35);
			this.lblAuthorLastName.Name = "lblAuthorLastName";
			this.lblAuthorLastName.Size = new global::System.Drawing.Size(0, 13);
			this.lblAuthorLastName.TabIndex = 24;
			//
			//lblAuthorFirstName
			//
			this.lblAuthorFirstName.AutoSize = true;
			this.lblAuthorFirstName.Location = new global::System.Drawing.Point(438, 10);
			this.lblAuthorFirstName.Name = "lblAuthorFirstName";
			this.lblAuthorFirstName.Size = new global::System.Drawing.Size(0, 13);
			this.lblAuthorFirstName.TabIndex = 23;
			//
			//lblCompanyWebAddress
			//
			this.lblCompanyWebAddress.AutoSize = true;
			this.lblCompanyWebAddress.Location = new global::System.Drawing.Point(126, 62);
			this.lblCompanyWebAddress.Name = "lblCompanyWebAddress";
			this.lblCompanyWebAddress.Size = new global::System.Drawing.Size(0, 13);
			this.lblCompanyWebAddress.TabIndex = 22;
			//
			//lblCompanyAddress
			//
			this.lblCompanyAddress.AutoSize = true;
			this.lblCompanyAddress.Location = new global::System.Drawing.Point(126, 35);
			this.lblCompanyAddress.Name = "lblCompanyAddress";
			this.lblCompanyAddress.Size = new global::System.Drawing.Size(0, 13);
			this.lblCompanyAddress.TabIndex = 21;
			//
			//lblCompanyName
			//
			this.lblCompanyName.AutoSize = true;
			this.lblCompanyName.Location = new global::System.Drawing.Point(126, 10);
			this.lblCompanyName.Name = "lblCompanyName";
			this.lblCompanyName.Size = new global::System.Drawing.Size(0, 13);
			this.lblCompanyName.TabIndex = 20;
			//
			//Label4
			//
			this.Label4.AutoSize = true;
			this.Label4.Location = new global::System.Drawing.Point(338, 62);
			this.Label4.Name = "Label4";
			this.Label4.Size = new global::System.Drawing.Size(69, 13);
			this.Label4.TabIndex = 19;
			this.Label4.Text = "Author Email:";
			//
			//Label5
			//
			this.Label5.AutoSize = true;
			this.Label5.Location = new global::System.Drawing.Point(338, 35);
			this.Label5.Name = "Label5";
			this.Label5.Size = new global::System.Drawing.Size(95, 13);
			this.Label5.TabIndex = 18;
			this.Label5.Text = "Author Last Name:";
			//
			//Label6
			//
			this.Label6.AutoSize = true;
			this.Label6.Location = new global::System.Drawing.Point(338, 10);
			this.Label6.Name = "Label6";
			this.Label6.Size = new global::System.Drawing.Size(94, 13);
			this.Label6.TabIndex = 17;
			this.Label6.Text = "Author First Name:";
			//
			//Label3
			//
			this.Label3.AutoSize = true;
			this.Label3.Location = new global::System.Drawing.Point(22, 62);
			this.Label3.Name = "Label3";
			this.Label3.Size = new global::System.Drawing.Size(101, 13);
			this.Label3.TabIndex = 16;
			this.Label3.Text = "Company Web Site:";
			//
			//Label2
			//
			this.Label2.AutoSize = true;
			this.Label2.Location = new global::System.Drawing.Point(22, 35);
			this.Label2.Name = "Label2";
			this.Label2.Size = new global::System.Drawing.Size(95, 13);
			this.Label2.TabIndex = 15;
			this.Label2.Text = "Company Address:";
			//
			//Label1
			//
			this.Label1.AutoSize = true;
			this.Label1.Location = new global::System.Drawing.Point(22, 10);
			this.Label1.Name = "Label1";
			this.Label1.Size = new global::System.Drawing.Size(85, 13);
			this.Label1.TabIndex = 14;
			this.Label1.Text = "Company Name:";
			//
			//lblCompanyInfo
			//
			this.lblCompanyInfo.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.lblCompanyInfo.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 10, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, Convert.ToByte(204));
			this.lblCompanyInfo.ForeColor = global::System.Drawing.SystemColors.Desktop;
			this.lblCompanyInfo.Location = new global::System.Drawing.Point(3, 26);
			this.lblCompanyInfo.Name = "lblCompanyInfo";
			this.lblCompanyInfo.Size = new global::System.Drawing.Size(703, 19);
			this.lblCompanyInfo.TabIndex = 4;
			this.lblCompanyInfo.Text = "Company Information";
			this.lblCompanyInfo.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
			//
			//btnSelectFile
			//
			this.btnSelectFile.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.btnSelectFile.Location = new global::System.Drawing.Point(3, 3);
			this.btnSelectFile.Name = "btnSelectFile";
			this.btnSelectFile.Size = new global::System.Drawing.Size(703, 23);
			this.btnSelectFile.TabIndex = 0;
			this.btnSelectFile.Text = "Please, select PAD file";
			this.btnSelectFile.UseVisualStyleBackColor = true;
			//
			//dlgOpen
			//
			this.dlgOpen.FileName = "pad";
			this.dlgOpen.Filter = "PAD file|*.xml";
			//
			//pnlProductInformation
			//
			this.pnlProductInformation.Controls.Add(this.lblReleaseStatus);
			this.pnlProductInformation.Controls.Add(this.lblProductType);
			this.pnlProductInformation.Controls.Add(this.lblProductCost);
			this.pnlProductInformation.Controls.Add(this.lblReleaseDate);
			this.pnlProductInformation.Controls.Add(this.lblProductVersion);
			this.pnlProductInformation.Controls.Add(this.lblProductName);
			this.pnlProductInformation.Controls.Add(this.Label13);
			this.pnlProductInformation.Controls.Add(this.Label14);
			this.pnlProductInformation.Controls.Add(this.Label15);
			this.pnlProductInformation.Controls.Add(this.Label16);
			this.pnlProductInformation.Controls.Add(this.Label17);
			this.pnlProductInformation.Controls.Add(this.Label18);
			this.pnlProductInformation.Dock = global::System.Windows.Forms.DockStyle.Top;
			this.pnlProductInformation.Location = new global::System.Drawing.Point(3, 164);
			this.pnlProductInformation.Name = "pnlProductInformation";
			this.pnlProductInformation.Size = new global::System.Drawing.Size(703, 100);
			this.pnlProductInformation.TabIndex = 16;
			//
			//lblReleaseStatus
			//
			this.lblReleaseStatus.AutoSize = true;
			this.lblReleaseStatus.Location = new global::System.Drawing.Point(438, 62);
			this.lblReleaseStatus.Name = "lblReleaseStatus";
			this.lblReleaseStatus.Size = new global::System.Drawing.Size(0, 13);
			this.lblReleaseStatus.TabIndex = 25;
			//
			//lblProductType
			//
			this.lblProductType.AutoSize = true;
			this.lblProductType.Location = new global::System.Drawing.Point(438, 35);
			this.lblProductType.Name = "lblProductType";
			this.lblProductType.Size = new global::System.Drawing.Size(0, 13);
			this.lblProductType.TabIndex = 24;
			//
			//lblProductCost
			//
			this.lblProductCost.AutoSize = true;
			this.lblProductCost.Location = new global::System.Drawing.Point(438, 10);
			this.lblProductCost.Name = "lblProductCost";
			this.lblProductCost.Size = new global::System.Drawing.Size(0, 13);
			this.lblProductCost.TabIndex = 23;
			//
			//lblReleaseDate
			//
			this.lblReleaseDate.AutoSize = true;
			this.lblReleaseDate.Location = new global::System.Drawing.Point(126, 62);
			this.lblReleaseDate.Name = "lblReleaseDate";
			this.lblReleaseDate.Size = new global::System.Drawing.Size(0, 13);
			this.lblReleaseDate.TabIndex = 22;
			//
			//lblProductVersion
			//
			this.lblProductVersion.AutoSize = true;
			this.lblProductVersion.Location = new global::System.Drawing.Point(126, 35);
			this.lblProductVersion.Name = "lblProductVersion";
			this.lblProductVersion.Size = new global::System.Drawing.Size(0, 13);
			this.lblProductVersion.TabIndex = 21;
			//
			//lblProductName
			//
			this.lblProductName.AutoSize = true;
			this.lblProductName.Location = new global::System.Drawing.Point(126, 10);
			this.lblProductName.Name = "lblProductName";
			this.lblProductName.Size = new global::System.Drawing.Size(0, 13);
			this.lblProductName.TabIndex = 20;
			//
			//Label13
			//
			this.Label13.AutoSize = true;
			this.Label13.Location = new global::System.Drawing.Point(338, 62);
			this.Label13.Name = "Label13";
			this.Label13.Size = new global::System.Drawing.Size(82, 13);
			this.Label13.TabIndex = 19;
			this.Label13.Text = "Release Status:";
			//
			//Label14
			//
			this.Label14.AutoSize = true;
			this.Label14.Location = new global::System.Drawing.Point(338, 35);
			this.Label14.Name = "Label14";
			this.Label14.Size = new global::System.Drawing.Size(34, 13);
			this.Label14.TabIndex = 18;
			this.Label14.Text = "Type:";
			//
			//Label15
			//
			this.Label15.AutoSize = true;
			this.Label15.Location = new global::System.Drawing.Point(338, 10);
			this.Label15.Name = "Label15";
			this.Label15.Size = new global::System.Drawing.Size(83, 13);
			this.Label15.TabIndex = 17;
			this.Label15.Text = "Product Cost($):";
			//
			//Label16
			//
			this.Label16.AutoSize = true;
			this.Label16.Location = new global::System.Drawing.Point(22, 62);
			this.Label16.Name = "Label16";
			this.Label16.Size = new global::System.Drawing.Size(75, 13);
			this.Label16.TabIndex = 16;
			this.Label16.Text = "Release Date:";
			//
			//Label17
			//
			this.Label17.AutoSize = true;
			this.Label17.Location = new global::System.Drawing.Point(22, 35);
			this.Label17.Name = "Label17";
			this.Label17.Size = new global::System.Drawing.Size(85, 13);
			this.Label17.TabIndex = 15;
			this.Label17.Text = "Product Version:";
			//
			//Label18
			//
			this.Label18.AutoSize = true;
			this.Label18.Location = new global::System.Drawing.Point(22, 10);
			this.Label18.Name = "Label18";
			this.Label18.Size = new global::System.Drawing.Size(78, 13);
			this.Label18.TabIndex = 14;
			this.Label18.Text = "Product Name:";
			//
			//frmMain
			//
			this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new global::System.Drawing.Size(717, 386);
			this.Controls.Add(this.tbMain);
			this.Name = "frmMain";
			this.Text = "PAD Processing Demo (C) Sample Vendor 2007";
			this.tbMain.ResumeLayout(false);
			this.TabPage1.ResumeLayout(false);
			this.TabPage2.ResumeLayout(false);
			this.pnlCompanyInfo.ResumeLayout(false);
			this.pnlCompanyInfo.PerformLayout();
			this.pnlProductInformation.ResumeLayout(false);
			this.pnlProductInformation.PerformLayout();
			this.ResumeLayout(false);

		}
		internal virtual global::System.Windows.Forms.TabControl tbMain {
			get { return _tbMain; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _tbMain = value; }
		}
		private global::System.Windows.Forms.TabControl _tbMain;

		internal virtual global::System.Windows.Forms.TabPage TabPage1 {
			get { return _TabPage1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _TabPage1 = value; }
		}
		private global::System.Windows.Forms.TabPage _TabPage1;

		internal virtual global::System.Windows.Forms.TabPage TabPage2 {
			get { return _TabPage2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _TabPage2 = value; }
		}
		private global::System.Windows.Forms.TabPage _TabPage2;

		internal virtual global::System.Windows.Forms.Label lblHeader {
			get { return _lblHeader; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblHeader = value; }
		}
		private global::System.Windows.Forms.Label _lblHeader;

		internal virtual global::System.Windows.Forms.Label lblCopy {
			get { return _lblCopy; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				if ((_lblCopy != null)) {
					_lblCopy.Click -= lblCopy_Click;
				}
				_lblCopy = value;
				if ((_lblCopy != null)) {
					_lblCopy.Click += lblCopy_Click;
				}
			}
		}
		private global::System.Windows.Forms.Label _lblCopy;

		internal virtual global::System.Windows.Forms.RichTextBox txtAbout {
			get { return _txtAbout; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				if ((_txtAbout != null)) {
					_txtAbout.LinkClicked -= txtAbout_LinkClicked;
				}
				_txtAbout = value;
				if ((_txtAbout != null)) {
					_txtAbout.LinkClicked += txtAbout_LinkClicked;
				}
			}
		}
		private global::System.Windows.Forms.RichTextBox _txtAbout;

		internal virtual global::System.Windows.Forms.Button btnSelectFile {
			get { return _btnSelectFile; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set {
				if ((_btnSelectFile != null)) {
					_btnSelectFile.Click -= btnSelectFile_Click;
				}
				_btnSelectFile = value;
				if ((_btnSelectFile != null)) {
					_btnSelectFile.Click += btnSelectFile_Click;
				}
			}
		}
		private global::System.Windows.Forms.Button _btnSelectFile;

		internal virtual global::System.Windows.Forms.OpenFileDialog dlgOpen {
			get { return _dlgOpen; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _dlgOpen = value; }
		}
		private global::System.Windows.Forms.OpenFileDialog _dlgOpen;

		internal virtual global::System.Windows.Forms.Label lblCompanyInfo {
			get { return _lblCompanyInfo; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblCompanyInfo = value; }
		}
		private global::System.Windows.Forms.Label _lblCompanyInfo;

		internal virtual global::System.Windows.Forms.Panel pnlCompanyInfo {
			get { return _pnlCompanyInfo; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _pnlCompanyInfo = value; }
		}
		private global::System.Windows.Forms.Panel _pnlCompanyInfo;

		internal virtual global::System.Windows.Forms.Label lblAuthorEmail {
			get { return _lblAuthorEmail; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblAuthorEmail = value; }
		}
		private global::System.Windows.Forms.Label _lblAuthorEmail;

		internal virtual global::System.Windows.Forms.Label lblAuthorLastName {
			get { return _lblAuthorLastName; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblAuthorLastName = value; }
		}
		private global::System.Windows.Forms.Label _lblAuthorLastName;

		internal virtual global::System.Windows.Forms.Label lblAuthorFirstName {
			get { return _lblAuthorFirstName; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblAuthorFirstName = value; }
		}
		private global::System.Windows.Forms.Label _lblAuthorFirstName;

		internal virtual global::System.Windows.Forms.Label lblCompanyWebAddress {
			get { return _lblCompanyWebAddress; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblCompanyWebAddress = value; }
		}
		private global::System.Windows.Forms.Label _lblCompanyWebAddress;

		internal virtual global::System.Windows.Forms.Label lblCompanyAddress {
			get { return _lblCompanyAddress; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblCompanyAddress = value; }
		}
		private global::System.Windows.Forms.Label _lblCompanyAddress;

		internal virtual global::System.Windows.Forms.Label lblCompanyName {
			get { return _lblCompanyName; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblCompanyName = value; }
		}
		private global::System.Windows.Forms.Label _lblCompanyName;

		internal virtual global::System.Windows.Forms.Label Label4 {
			get { return _Label4; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label4 = value; }
		}
		private global::System.Windows.Forms.Label _Label4;

		internal virtual global::System.Windows.Forms.Label Label5 {
			get { return _Label5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label5 = value; }
		}
		private global::System.Windows.Forms.Label _Label5;

		internal virtual global::System.Windows.Forms.Label Label6 {
			get { return _Label6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label6 = value; }
		}
		private global::System.Windows.Forms.Label _Label6;

		internal virtual global::System.Windows.Forms.Label Label3 {
			get { return _Label3; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label3 = value; }
		}
		private global::System.Windows.Forms.Label _Label3;

		internal virtual global::System.Windows.Forms.Label Label2 {
			get { return _Label2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label2 = value; }
		}
		private global::System.Windows.Forms.Label _Label2;

		internal virtual global::System.Windows.Forms.Label Label1 {
			get { return _Label1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label1 = value; }
		}
		private global::System.Windows.Forms.Label _Label1;

		internal virtual global::System.Windows.Forms.Label lblProductInformation {
			get { return _lblProductInformation; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblProductInformation = value; }
		}
		private global::System.Windows.Forms.Label _lblProductInformation;

		internal virtual global::System.Windows.Forms.Panel pnlProductInformation {
			get { return _pnlProductInformation; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _pnlProductInformation = value; }
		}
		private global::System.Windows.Forms.Panel _pnlProductInformation;

		internal virtual global::System.Windows.Forms.Label lblReleaseStatus {
			get { return _lblReleaseStatus; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblReleaseStatus = value; }
		}
		private global::System.Windows.Forms.Label _lblReleaseStatus;

		internal virtual global::System.Windows.Forms.Label lblProductType {
			get { return _lblProductType; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblProductType = value; }
		}
		private global::System.Windows.Forms.Label _lblProductType;

		internal virtual global::System.Windows.Forms.Label lblProductCost {
			get { return _lblProductCost; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblProductCost = value; }
		}
		private global::System.Windows.Forms.Label _lblProductCost;

		internal virtual global::System.Windows.Forms.Label lblReleaseDate {
			get { return _lblReleaseDate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblReleaseDate = value; }
		}
		private global::System.Windows.Forms.Label _lblReleaseDate;

		internal virtual global::System.Windows.Forms.Label lblProductVersion {
			get { return _lblProductVersion; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblProductVersion = value; }
		}
		private global::System.Windows.Forms.Label _lblProductVersion;

		internal virtual global::System.Windows.Forms.Label lblProductName {
			get { return _lblProductName; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _lblProductName = value; }
		}
		private global::System.Windows.Forms.Label _lblProductName;

		internal virtual global::System.Windows.Forms.Label Label13 {
			get { return _Label13; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label13 = value; }
		}
		private global::System.Windows.Forms.Label _Label13;

		internal virtual global::System.Windows.Forms.Label Label14 {
			get { return _Label14; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label14 = value; }
		}
		private global::System.Windows.Forms.Label _Label14;

		internal virtual global::System.Windows.Forms.Label Label15 {
			get { return _Label15; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label15 = value; }
		}
		private global::System.Windows.Forms.Label _Label15;

		internal virtual global::System.Windows.Forms.Label Label16 {
			get { return _Label16; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label16 = value; }
		}
		private global::System.Windows.Forms.Label _Label16;

		internal virtual global::System.Windows.Forms.Label Label17 {
			get { return _Label17; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label17 = value; }
		}
		private global::System.Windows.Forms.Label _Label17;

		internal virtual global::System.Windows.Forms.Label Label18 {
			get { return _Label18; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set { _Label18 = value; }
		}
		private global::System.Windows.Forms.Label _Label18;
	}
}
