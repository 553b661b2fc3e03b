using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using ALDEREL;

namespace MirrorModulePairUtility
{
	public partial class frmListDevices : Form
	{
		protected override void Dispose(bool disposing)
		{
			if (disposing && (this.components != null))
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}

		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager componentResourceManager = new System.ComponentModel.ComponentResourceManager(typeof(MirrorModulePairUtility.frmListDevices));
			this.listViewDevices = new System.Windows.Forms.ListView();
			this.IP = new System.Windows.Forms.ColumnHeader();
			this._Name = new System.Windows.Forms.ColumnHeader();
			this.Mac = new System.Windows.Forms.ColumnHeader();
			this.RemoteMac = new System.Windows.Forms.ColumnHeader();
			this.Server1 = new System.Windows.Forms.ColumnHeader();
			this.Server2 = new System.Windows.Forms.ColumnHeader();
			this.Server3 = new System.Windows.Forms.ColumnHeader();
			this.Server4 = new System.Windows.Forms.ColumnHeader();
			this.Master = new System.Windows.Forms.ColumnHeader();
			this.Timeout = new System.Windows.Forms.ColumnHeader();
			this.FirmwareVersion = new System.Windows.Forms.ColumnHeader();
			this.imageList1 = new System.Windows.Forms.ImageList(this.components);
			this.btnRefresh = new System.Windows.Forms.Button();
			this.btnEdit = new System.Windows.Forms.Button();
			this.btnPair = new System.Windows.Forms.Button();
			this.btnPair2 = new System.Windows.Forms.Button();
			this.btnRestore = new System.Windows.Forms.Button();
			this.toolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.SuspendLayout();
			// 
			// listViewDevices
			// 
			this.listViewDevices.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.IP,
            this._Name,
            this.Mac,
            this.RemoteMac,
            this.Server1,
            this.Server2,
            this.Server3,
            this.Server4,
            this.Master,
            this.Timeout,
            this.FirmwareVersion});
			this.listViewDevices.FullRowSelect = true;
			this.listViewDevices.HideSelection = false;
			this.listViewDevices.Location = new System.Drawing.Point(12, 12);
			this.listViewDevices.Name = "listViewDevices";
			this.listViewDevices.Size = new System.Drawing.Size(1215, 530);
			this.listViewDevices.SmallImageList = this.imageList1;
			this.listViewDevices.TabIndex = 0;
			this.listViewDevices.UseCompatibleStateImageBehavior = false;
			this.listViewDevices.View = System.Windows.Forms.View.Details;
			this.listViewDevices.SelectedIndexChanged += new System.EventHandler(this.listViewDevices_SelectedIndexChanged);
			this.listViewDevices.DoubleClick += new System.EventHandler(this.listViewDevices_DoubleClick);
			// 
			// IP
			// 
			this.IP.Text = "IP";
			this.IP.Width = 113;
			// 
			// _Name
			// 
			this._Name.Text = "Name";
			this._Name.Width = 92;
			// 
			// Mac
			// 
			this.Mac.Text = "Mac Address";
			this.Mac.Width = 115;
			// 
			// RemoteMac
			// 
			this.RemoteMac.Text = "Remote Mac Address";
			this.RemoteMac.Width = 131;
			// 
			// Server1
			// 
			this.Server1.Text = "Server 1";
			this.Server1.Width = 129;
			// 
			// Server2
			// 
			this.Server2.Text = "Server 2";
			this.Server2.Width = 124;
			// 
			// Server3
			// 
			this.Server3.Text = "Server 3";
			this.Server3.Width = 140;
			// 
			// Server4
			// 
			this.Server4.Text = "Server 4";
			this.Server4.Width = 140;
			// 
			// Master
			// 
			this.Master.Text = "Master";
			this.Master.Width = 105;
			// 
			// Timeout
			// 
			this.Timeout.Text = "Timeout";
			// 
			// FirmwareVersion
			// 
			this.FirmwareVersion.Text = "FirmwareVersion";
			this.FirmwareVersion.Width = 102;
			// 
			// imageList1
			// 
			this.imageList1.ImageStream = ((System.Windows.Forms.ImageListStreamer)(componentResourceManager.GetObject("imageList1.ImageStream")));
			this.imageList1.TransparentColor = System.Drawing.Color.Transparent;
			this.imageList1.Images.SetKeyName(0, "connect.png");
			this.imageList1.Images.SetKeyName(1, "connect2.png");
			// 
			// btnRefresh
			// 
			this.btnRefresh.Location = new System.Drawing.Point(21, 553);
			this.btnRefresh.Name = "btnRefresh";
			this.btnRefresh.Size = new System.Drawing.Size(75, 23);
			this.btnRefresh.TabIndex = 1;
			this.btnRefresh.Text = "Refresh";
			this.toolTip1.SetToolTip(this.btnRefresh, "Refresh items in List");
			this.btnRefresh.UseVisualStyleBackColor = true;
			this.btnRefresh.Click += new System.EventHandler(this.btnClear_Click);
			// 
			// btnEdit
			// 
			this.btnEdit.Location = new System.Drawing.Point(270, 553);
			this.btnEdit.Name = "btnEdit";
			this.btnEdit.Size = new System.Drawing.Size(75, 23);
			this.btnEdit.TabIndex = 1;
			this.btnEdit.Text = "Edit";
			this.toolTip1.SetToolTip(this.btnEdit, "Edit Selected Device\'s Properties");
			this.btnEdit.UseVisualStyleBackColor = true;
			this.btnEdit.Click += new System.EventHandler(this.btnEdit_Click);
			// 
			// btnPair
			// 
			this.btnPair.Location = new System.Drawing.Point(588, 553);
			this.btnPair.Name = "btnPair";
			this.btnPair.Size = new System.Drawing.Size(75, 23);
			this.btnPair.TabIndex = 1;
			this.btnPair.Text = "Pair";
			this.toolTip1.SetToolTip(this.btnPair, "Pair the selected devices");
			this.btnPair.UseVisualStyleBackColor = true;
			this.btnPair.Click += new System.EventHandler(this.btnPair_Click);
			// 
			// btnPair2
			// 
			this.btnPair2.Location = new System.Drawing.Point(681, 553);
			this.btnPair2.Name = "btnPair2";
			this.btnPair2.Size = new System.Drawing.Size(139, 23);
			this.btnPair2.TabIndex = 1;
			this.btnPair2.Text = "Pair with Factory Setting";
			this.toolTip1.SetToolTip(this.btnPair2, "Pair selected devices with default factory setting");
			this.btnPair2.UseVisualStyleBackColor = true;
			this.btnPair2.Click += new System.EventHandler(this.btnPair2_Click);
			// 
			// btnRestore
			// 
			this.btnRestore.Location = new System.Drawing.Point(360, 553);
			this.btnRestore.Name = "btnRestore";
			this.btnRestore.Size = new System.Drawing.Size(146, 23);
			this.btnRestore.TabIndex = 2;
			this.btnRestore.Text = "Restore to Factory Setting";
			this.toolTip1.SetToolTip(this.btnRestore, "Restore selected device to factory setting");
			this.btnRestore.UseVisualStyleBackColor = true;
			this.btnRestore.Click += new System.EventHandler(this.btnRestore_Click);
			// 
			// frmListDevices
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(1239, 583);
			this.Controls.Add(this.btnRestore);
			this.Controls.Add(this.btnPair2);
			this.Controls.Add(this.btnPair);
			this.Controls.Add(this.btnEdit);
			this.Controls.Add(this.btnRefresh);
			this.Controls.Add(this.listViewDevices);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmListDevices";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "List Ethernet Mirror Devices";
			this.Load += new System.EventHandler(this.frmListDevices_Load);
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmListDevices_FormClosing);
			this.ResumeLayout(false);

		}
	}
}
