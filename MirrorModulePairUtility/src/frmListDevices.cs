/*
 * Lists the mirror devices that a UDP discovery object reports, groups them into pairs, and sends
 * configuration to them. Discovery results reach OnGetIpAndMac, which moves to the UI thread, adds
 * or updates the device in mDeviceList, and rebuilds the view through PairedDevices and FindPair.
 * The edit, pair and restore actions map selected rows back to device objects by the MAC in column
 * 2, change those objects, and push each one over TCP as a framed UTF-8 string. The UDP object is
 * created in Load and stopped in FormClosing.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Net;
using System.Text;
using System.Windows.Forms;
using ALDEREL;

namespace MirrorModulePairUtility
{
	public partial class frmListDevices : Form
	{
		/// <summary>
		/// mDeviceList holds each device seen since the last refresh, one entry per device. The
		/// paired and unpaired lists are rebuilt from it on every view update, with each pair
		/// stored as two consecutive entries.
		/// </summary>
		private volatile ArrayList mDeviceList = new ArrayList();
		private volatile ArrayList mPairedList = new ArrayList();
		private volatile ArrayList mUnpairedList = new ArrayList();

		private UDPNetwork ncdObj;

		private IContainer components;

		private ListView listViewDevices;

		private Button btnRefresh;

		private Button btnEdit;

		private ColumnHeader IP;

		private ColumnHeader Mac;

		private ColumnHeader RemoteMac;

		private ColumnHeader Server1;

		private ColumnHeader Server2;

		private ColumnHeader Server3;

		private ColumnHeader Server4;

		private ColumnHeader Master;

		private ColumnHeader FirmwareVersion;

		private Button btnPair;

		private ImageList imageList1;

		private ColumnHeader _Name;

		private Button btnPair2;

		private Button btnRestore;

		private ColumnHeader Timeout;

		private ToolTip toolTip1;

		public frmListDevices()
		{
			this.InitializeComponent();
		}

		/// <summary>
		/// Reports that arrive before the form's handle exists are dropped. Calls from other
		/// threads are re-posted with BeginInvoke, so the list and the view are changed only on the
		/// UI thread. An entry that IsSameDevice matches is replaced by the new report; otherwise
		/// the report is appended.
		/// </summary>
		private void OnGetIpAndMac(MirrorDeviceInfo info)
		{
			if (!Created)
			{
				return;
			}
			if (base.InvokeRequired)
			{
				BeginInvoke(new UpdateMessageHandler(OnGetIpAndMac), new object[] { info });
				return;
			}
			bool bfind = false;
			for (int i = 0; i < mDeviceList.Count; i++)
			{
				MirrorDeviceInfo devinfo = (MirrorDeviceInfo)mDeviceList[i];
				if (devinfo.IsSameDevice(info))
				{
					mDeviceList[i] = info;
					bfind = true;
					break;
				}
			}
			if (!bfind)
			{
				mDeviceList.Add(info);
			}
			this.UpdateListView();
		}

		private void AppendToListView(MirrorDeviceInfo info)
		{
			ListViewItem item = new ListViewItem(info.GetDescripation());
			listViewDevices.Items.Add(item);
		}

		private void UpdateListView()
		{
			// Selection is restored by device MAC, so it follows the device when the rebuild
			// reorders rows.
			ArrayList list = new ArrayList();
			foreach (ListViewItem sel in listViewDevices.SelectedItems)
			{
				list.Add(sel.SubItems[2].Text);
			}
			this.PairedDevices();
			listViewDevices.Items.Clear();
			for (int i = 0; i < mPairedList.Count; i++)
			{
				MirrorDeviceInfo info = (MirrorDeviceInfo)mPairedList[i];
				ListViewItem item = new ListViewItem(info.GetDescripation());
				// Pairs sit in consecutive entries, so even i is the first device of a pair and
				// odd i is its partner. Four paired entries get icons 0, 1, 0, 1, and unpaired
				// rows get no icon.
				if (i % 2 == 0)
				{
					item.ImageIndex = 0;
				}
				else
				{
					item.ImageIndex = 1;
				}
				listViewDevices.Items.Add(item);
			}
			for (int j = 0; j < mUnpairedList.Count; j++)
			{
				MirrorDeviceInfo info2 = (MirrorDeviceInfo)mUnpairedList[j];
				string[] val = info2.GetDescripation();
				ListViewItem item2 = new ListViewItem(val);
				listViewDevices.Items.Add(item2);
			}
			for (int k = 0; k < listViewDevices.Items.Count; k++)
			{
				if (list.Contains(listViewDevices.Items[k].SubItems[2].Text))
				{
					listViewDevices.Items[k].Selected = true;
				}
			}
		}

		/// <summary>
		/// Works on a copy so that mDeviceList keeps its order. Each FindPair call removes one or
		/// two entries, so the loop always ends.
		/// </summary>
		private void PairedDevices()
		{
			ArrayList devicelist = new ArrayList(mDeviceList);
			mPairedList.Clear();
			mUnpairedList.Clear();
			while (devicelist.Count > 0)
			{
				FindPair(devicelist);
			}
		}

		/// <summary>
		/// Takes the head entry and scans the rest for the first entry IsPair accepts. Index i is
		/// removed before index 0 so that the removal does not shift i. For [A, B, C] with A
		/// pairing C, A and C become a pair and B is later left unpaired.
		/// </summary>
		private bool FindPair(ArrayList lst)
		{
			if (lst.Count > 0)
			{
				if (lst.Count == 1)
				{
					mUnpairedList.Add(lst[0]);
					lst.RemoveAt(0);
				}
				else
				{
					MirrorDeviceInfo info = (MirrorDeviceInfo)lst[0];
					int i = 1;
					while (i < lst.Count)
					{
						MirrorDeviceInfo info2 = (MirrorDeviceInfo)lst[i];
						if (info.IsPair(info2))
						{
							mPairedList.Add(info);
							mPairedList.Add(info2);
							lst.RemoveAt(i);
							lst.RemoveAt(0);
							return true;
						}
						i++;
					}
					mUnpairedList.Add(info);
					lst.RemoveAt(0);
				}
			}
			return false;
		}

		/// <summary>
		/// Empties both the list and the rows; devices reappear as the UDP object reports them
		/// again.
		/// </summary>
		private void btnClear_Click(object sender, EventArgs e)
		{
			mDeviceList.Clear();
			listViewDevices.Items.Clear();
		}

		private void frmListDevices_Load(object sender, EventArgs e)
		{
			ncdObj = new UDPNetwork();
			ncdObj.OnGetIpAndMac = OnGetIpAndMac;
			ncdObj.Start();
		}

		private void btnEdit_Click(object sender, EventArgs e)
		{
			EditDevice();
		}

		/// <summary>
		/// Acts only when exactly one row is selected. The dialog gets the object held in
		/// mDeviceList, and its Info is sent only on OK.
		/// </summary>
		private void EditDevice()
		{
			if (listViewDevices.SelectedIndices.Count == 1)
			{
				int index = listViewDevices.SelectedIndices[0];
				frmSetting frm = new frmSetting();
				MirrorDeviceInfo info = GetDeviceInfo(index);
				frm.Info = info;
				if (frm.ShowDialog() == DialogResult.OK)
				{
					SetConfigureToDevice(frm.Info);
				}
			}
		}

		/// <summary>
		/// The payload is the byte 2 followed by the UTF-8 text of info.ToString(), wrapped by
		/// EncodeData. IPAddress.Parse throws FormatException if info.IP is not a valid address.
		/// </summary>
		private void SetConfigureToDevice(MirrorDeviceInfo info)
		{
			TCPNetwork tcp = new TCPNetwork();
			tcp.MirrorModule = IPAddress.Parse(info.IP);
			tcp.Start();
			byte[] data = Encoding.UTF8.GetBytes(info.ToString());
			byte[] buf = new byte[data.Length + 1];
			buf[0] = 2;
			Array.Copy(data, 0, buf, 1, data.Length);
			byte[] frame = this.EncodeData(buf);
			tcp.StartCommunication(frame);
			tcp.Stop();
		}

		/// <summary>
		/// Strips the 3-byte header and the trailing checksum byte; a 10-byte buffer yields the 6
		/// bytes starting at index 3.
		/// </summary>
		private byte[] DecodeData(byte[] recBuf)
		{
			int datalen = recBuf.Length - 4;
			byte[] data = new byte[datalen];
			Array.Copy(recBuf, 3, data, 0, datalen);
			return data;
		}

		/// <summary>
		/// The frame is 255, the length high byte, the length low byte, the payload, then the
		/// checksum of the payload. A 300-byte payload gives buf[1]=1 and buf[2]=44, 304 bytes in
		/// all.
		/// </summary>
		private byte[] EncodeData(byte[] data)
		{
			byte[] buf = new byte[data.Length + 4];
			buf[0] = 255;
			buf[1] = (byte)(data.Length / 256);
			buf[2] = (byte)(data.Length % 256);
			Array.Copy(data, 0, buf, 3, data.Length);
			byte cs = Helpfunc.CheckSum(data);
			buf[buf.Length - 1] = cs;
			return buf;
		}

		/// <summary>
		/// Accepts a buffer only if its first byte is 0, its two length bytes equal the total
		/// length minus 4, and its last byte equals the checksum of the payload. A buffer under 5
		/// bytes is rejected, so the payload has at least one byte.
		/// </summary>
		private bool IsDataValid(byte[] recBuf)
		{
			if (recBuf.Length < 5)
			{
				return false;
			}
			if (recBuf[0] != 0)
			{
				return false;
			}
			int datalen1 = recBuf[1];
			int datalen2 = recBuf[2];
			int datalen = datalen1 * 256 + datalen2;
			if (recBuf.Length - 4 != datalen)
			{
				return false;
			}
			byte cs1 = recBuf[recBuf.Length - 1];
			byte[] data = new byte[datalen];
			Array.Copy(recBuf, 3, data, 0, datalen);
			byte cs2 = Helpfunc.CheckSum(data);
			if (cs1 != cs2)
			{
				return false;
			}
			return true;
		}

		private void frmListDevices_FormClosing(object sender, FormClosingEventArgs e)
		{
			ncdObj.Stop();
		}

		/// <summary>
		/// Needs exactly two selected rows, and the first selected index becomes master. The
		/// objects changed here are the ones held in mDeviceList. The master's configuration is
		/// sent first.
		/// </summary>
		private void btnPair_Click(object sender, EventArgs e)
		{
			if (listViewDevices.SelectedIndices.Count == 2)
			{
				int index = listViewDevices.SelectedIndices[0];
				int index2 = listViewDevices.SelectedIndices[1];
				MirrorDeviceInfo info1 = GetDeviceInfo(index);
				MirrorDeviceInfo info2 = GetDeviceInfo(index2);
				info1.MasterServer = true;
				info2.MasterServer = false;
				info1.MakePair(ref info2);
				SetConfigureToDevice(info1);
				SetConfigureToDevice(info2);
			}
		}

		/// <summary>
		/// Matches on the MAC text in column 2 and returns null when no entry has that MAC.
		/// </summary>
		private MirrorDeviceInfo GetDeviceInfo(int idInListView)
		{
			string mac = listViewDevices.Items[idInListView].SubItems[2].Text;
			for (int i = 0; i < mDeviceList.Count; i++)
			{
				MirrorDeviceInfo devinfo = (MirrorDeviceInfo)mDeviceList[i];
				if (devinfo.Mac == mac)
				{
					return devinfo;
				}
			}
			return null;
		}

		private void listViewDevices_DoubleClick(object sender, EventArgs e)
		{
			EditDevice();
		}

		private void listViewDevices_SelectedIndexChanged(object sender, EventArgs e)
		{
		}

		/// <summary>
		/// Does the same as Pair, but first overwrites the first device's four server slots with
		/// the factory values.
		/// </summary>
		private void btnPair2_Click(object sender, EventArgs e)
		{
			if (listViewDevices.SelectedIndices.Count == 2)
			{
				int index = listViewDevices.SelectedIndices[0];
				int index2 = listViewDevices.SelectedIndices[1];
				MirrorDeviceInfo info1 = GetDeviceInfo(index);
				MirrorDeviceInfo info2 = GetDeviceInfo(index2);
				SetDefaultServer(ref info1);
				info1.MasterServer = true;
				info2.MasterServer = false;
				info1.MakePair(ref info2);
				SetConfigureToDevice(info1);
				SetConfigureToDevice(info2);
			}
		}

		/// <summary>
		/// Sets all four server slots to port 12001, each with a fixed address.
		/// </summary>
		private void SetDefaultServer(ref MirrorDeviceInfo info)
		{
			info.Server1Port = 12001;
			info.Server1 = "203.0.113.71";
			info.Server2Port = 12001;
			info.Server2 = "203.0.113.157";
			info.Server3Port = 12001;
			info.Server3 = "203.0.113.170";
			info.Server4Port = 12001;
			info.Server4 = "0.0.0.0";
		}

		/// <summary>
		/// Needs one selected row. It resets the name, sets RemoteMac to the device's own Mac,
		/// applies the default servers, then sends the result.
		/// </summary>
		private void btnRestore_Click(object sender, EventArgs e)
		{
			if (listViewDevices.SelectedIndices.Count == 1)
			{
				int index = listViewDevices.SelectedIndices[0];
				MirrorDeviceInfo info1 = GetDeviceInfo(index);
				info1.Name = "Device";
				info1.RemoteMac = info1.Mac;
				SetDefaultServer(ref info1);
				SetConfigureToDevice(info1);
			}
		}
	}
}
