using System;
using System.Drawing;
using System.Windows.Forms;

namespace MirrorModulePairUtility
{
	/// <summary>
	/// Edits one module's settings. IP, Mac and FirmwareVersion are shown only; the rest are
	/// written back to Info when OK is pressed.
	/// </summary>
	public class frmSetting : Form
	{
		private MirrorDeviceInfo mInfo;

		private TextBox txtIP, txtMac, txtName, txtRemoteMac, txtServer1, txtServer2, txtServer3, txtServer4;

		private TextBox txtPort1, txtPort2, txtPort3, txtPort4, txtTimeout, txtFirmwareVersion;

		private CheckBox chkMaster;

		private Button btnOK, btnCancel;

		public frmSetting()
		{
			txtIP = AddField("IP", true);
			txtMac = AddField("Mac Address", true);
			txtName = AddField("Name", false);
			txtRemoteMac = AddField("Remote Mac Address", false);
			txtServer1 = AddField("Server 1", false);
			txtPort1 = AddField("Server 1 Port", false);
			txtServer2 = AddField("Server 2", false);
			txtPort2 = AddField("Server 2 Port", false);
			txtServer3 = AddField("Server 3", false);
			txtPort3 = AddField("Server 3 Port", false);
			txtServer4 = AddField("Server 4", false);
			txtPort4 = AddField("Server 4 Port", false);
			txtTimeout = AddField("Timeout", false);
			txtFirmwareVersion = AddField("FirmwareVersion", true);
			chkMaster = new CheckBox();
			chkMaster.Text = "Master";
			chkMaster.Location = new Point(145, 12 + 14 * 26);
			Controls.Add(chkMaster);
			btnOK = new Button();
			btnOK.Text = "OK";
			btnOK.Location = new Point(145, 12 + 15 * 26 + 8);
			btnOK.Click += new EventHandler(btnOK_Click);
			btnCancel = new Button();
			btnCancel.Text = "Cancel";
			btnCancel.Location = new Point(240, 12 + 15 * 26 + 8);
			btnCancel.DialogResult = DialogResult.Cancel;
			Controls.Add(btnOK);
			Controls.Add(btnCancel);
			AcceptButton = btnOK;
			CancelButton = btnCancel;
			ClientSize = new Size(365, 12 + 16 * 26 + 16);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			MaximizeBox = false;
			MinimizeBox = false;
			StartPosition = FormStartPosition.CenterParent;
			Text = "Device Setting";
		}

		private TextBox AddField(string text, bool readOnly)
		{
			int y = 12 + Controls.Count / 2 * 26;
			Label label = new Label();
			label.Text = text;
			label.Location = new Point(12, y + 3);
			label.AutoSize = true;
			TextBox box = new TextBox();
			box.Location = new Point(145, y);
			box.Width = 200;
			box.ReadOnly = readOnly;
			Controls.Add(label);
			Controls.Add(box);
			return box;
		}

		public MirrorDeviceInfo Info
		{
			get { return mInfo; }
			set
			{
				mInfo = value;
				txtIP.Text = value.IP;
				txtMac.Text = value.Mac;
				txtName.Text = value.Name;
				txtRemoteMac.Text = value.RemoteMac;
				txtServer1.Text = value.Server1;
				txtServer2.Text = value.Server2;
				txtServer3.Text = value.Server3;
				txtServer4.Text = value.Server4;
				txtPort1.Text = value.Server1Port.ToString();
				txtPort2.Text = value.Server2Port.ToString();
				txtPort3.Text = value.Server3Port.ToString();
				txtPort4.Text = value.Server4Port.ToString();
				txtTimeout.Text = value.Timeout.ToString();
				txtFirmwareVersion.Text = value.FirmwareVersion;
				chkMaster.Checked = value.MasterServer;
			}
		}

		private void btnOK_Click(object sender, EventArgs e)
		{
			foreach (TextBox box in new TextBox[] { txtPort1, txtPort2, txtPort3, txtPort4, txtTimeout })
			{
				int value;
				if (!Int32.TryParse(box.Text, out value))
				{
					// Each box is added just after its label.
					MessageBox.Show(this, Controls[Controls.IndexOf(box) - 1].Text + " must be a whole number.", Text);
					return;
				}
			}
			mInfo.Name = txtName.Text;
			mInfo.RemoteMac = txtRemoteMac.Text;
			mInfo.Server1 = txtServer1.Text;
			mInfo.Server2 = txtServer2.Text;
			mInfo.Server3 = txtServer3.Text;
			mInfo.Server4 = txtServer4.Text;
			mInfo.Server1Port = Int32.Parse(txtPort1.Text);
			mInfo.Server2Port = Int32.Parse(txtPort2.Text);
			mInfo.Server3Port = Int32.Parse(txtPort3.Text);
			mInfo.Server4Port = Int32.Parse(txtPort4.Text);
			mInfo.Timeout = Int32.Parse(txtTimeout.Text);
			mInfo.MasterServer = chkMaster.Checked;
			DialogResult = DialogResult.OK;
		}
	}
}
