using System;
using System.Collections;
using System.Reflection;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using MirrorModule;
using MirrorModulePairUtility;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace MirrorModulePairUtilityTests
{
	/// <summary>
	/// The window against two stand-in modules on this machine, on the utility's default ports.
	/// </summary>
	public class frmListDevicesTests : IDisposable
	{
		private Device mA = new Device("127.0.0.1", "00:08:DC:00:00:01", 13000, 13001);
		private Device mB = new Device("::1", "00:08:DC:00:00:02", 13000, 13001);
		private frmListDevices mForm = new frmListDevices();

		public frmListDevicesTests()
		{
			mA.Start();
			mB.Start();
			mForm.Show();
			WaitFor(() => List.Items.Count == 2);
		}

		public void Dispose()
		{
			mForm.Close();
			mA.Stop();
			mB.Stop();
		}

		internal static object Member(object o, string name)
		{
			return o.GetType().GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(o);
		}

		private void Click(string handler)
		{
			typeof(frmListDevices).GetMethod(handler, BindingFlags.NonPublic | BindingFlags.Instance)
				.Invoke(mForm, new object[] { null, EventArgs.Empty });
		}

		private ListView List
		{
			get { return (ListView)Member(mForm, "listViewDevices"); }
		}

		private static void WaitFor(Func<bool> done)
		{
			for (int i = 0; i < 100 && !done(); i++)
			{
				Application.DoEvents();
				Thread.Sleep(50);
			}
			Assert.True(done());
		}

		private void Select(Device module)
		{
			foreach (ListViewItem item in List.Items)
			{
				if (item.SubItems[2].Text == module.Fields[1])
				{
					item.Selected = true;
				}
			}
		}

		private static MirrorDeviceInfo Reported(Device module)
		{
			MirrorDeviceInfo info = new MirrorDeviceInfo();
			Assert.True(info.Parse(Encoding.UTF8.GetBytes(module.Report)));
			return info;
		}

		[Fact]
		public void ReportedModulesAreListedAgainAfterRefresh()
		{
			Assert.Equal("127.0.0.1", List.Items[List.Items[0].Text == "::1" ? 1 : 0].Text);
			Click("btnClear_Click");
			Assert.Empty(List.Items);
			WaitFor(() => List.Items.Count == 2);
		}

		[Fact]
		public void EditSendsSettingsTheModuleApplies()
		{
			Select(mA);
			System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
			timer.Interval = 100;
			timer.Tick += (s, e) =>
			{
				foreach (Form form in Application.OpenForms)
				{
					if (form is frmSetting)
					{
						timer.Stop();
						((TextBox)Member(form, "txtName")).Text = "Edited";
						((TextBox)Member(form, "txtTimeout")).Text = "300";
						((Button)Member(form, "btnOK")).PerformClick();
						return;
					}
				}
			};
			timer.Start();
			Click("btnEdit_Click");
			WaitFor(() => mA.Fields[2] == "Edited");
			Assert.Equal("300", mA.Fields[13]);
			Assert.Equal("Module", mB.Fields[2]);
		}

		[Fact]
		public void EditWithATimeoutThatIsNoNumberSaysSoAndStaysOpen()
		{
			Select(mA);
			string message = null;
			bool stayed = false;
			System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
			System.Windows.Forms.Timer closer = new System.Windows.Forms.Timer();
			timer.Interval = closer.Interval = 100;
			closer.Tick += (s, e) =>
			{
				foreach (Form form in Application.OpenForms)
				{
					if (form != mForm && !(form is frmSetting))
					{
						closer.Stop();
						// Mono's message box keeps its text in this field.
						message = (string)Member(form, "msgbox_text");
						form.Close();
						return;
					}
				}
			};
			timer.Tick += (s, e) =>
			{
				foreach (Form form in Application.OpenForms)
				{
					if (form is frmSetting)
					{
						timer.Stop();
						closer.Start();
						((TextBox)Member(form, "txtTimeout")).Text = "abc";
						((Button)Member(form, "btnOK")).PerformClick();
						stayed = form.Visible;
						((Button)Member(form, "btnCancel")).PerformClick();
						return;
					}
				}
			};
			timer.Start();
			Click("btnEdit_Click");
			Assert.Equal("Timeout must be a whole number.", message);
			Assert.True(stayed);
		}

		[Fact]
		public void PairMakesThemAPairWithTheFirstRowMaster()
		{
			Select(mA);
			Select(mB);
			Device first = List.Items[0].Text == "::1" ? mB : mA;
			Click("btnPair_Click");
			WaitFor(() => Reported(mA).IsPair(Reported(mB)) && Reported(first).MasterServer);
			Assert.False(Reported(first == mA ? mB : mA).MasterServer);
			WaitFor(() => ((ArrayList)Member(mForm, "mPairedList")).Count == 2);
			Assert.Equal(1, List.Items[1].ImageIndex);
		}

		[Fact]
		public void SelectionStaysOnItsDeviceWhenAPairMovesAhead()
		{
			Device third = new Device("127.0.0.2", "00:08:DC:00:00:03", 13000, 13001);
			third.Start();
			try
			{
				WaitFor(() => List.Items.Count == 3);
				Device first = List.Items[0].Text == "::1" ? mB : mA;
				Device second = first == mA ? mB : mA;
				Select(second);
				// The first and third rows' modules report each other as partner, so the pair
				// is listed first and the second row's module moves to the last row.
				first.Fields[3] = third.Fields[1];
				third.Fields[3] = first.Fields[1];
				WaitFor(() => ((ArrayList)Member(mForm, "mPairedList")).Count == 2);
				Assert.Equal(second.Fields[1], List.SelectedItems[0].SubItems[2].Text);
			}
			finally
			{
				third.Stop();
			}
		}

		[Fact]
		public void PairWithFactorySettingGivesBothTheFactoryServers()
		{
			Select(mA);
			Select(mB);
			Click("btnPair2_Click");
			WaitFor(() => Reported(mA).IsPair(Reported(mB)) && mA.Fields[4] == "203.0.113.71");
			Assert.Equal("12001", mB.Fields[8]);
		}

		[Fact]
		public void RestoreSetsFactoryNameAndServers()
		{
			Select(mB);
			Click("btnRestore_Click");
			WaitFor(() => mB.Fields[2] == "Device");
			Assert.Equal(mB.Fields[1], mB.Fields[3]);
			Assert.Equal("203.0.113.170", mB.Fields[6]);
			Assert.Equal("0.0.0.0", mB.Fields[7]);
			Assert.Equal("12001", mB.Fields[11]);
			Assert.Equal("Module", mA.Fields[2]);
		}
	}

	public class FrameTests
	{
		[Fact]
		public void FramesCarryLengthAndByteSumAndRepliesAreChecked()
		{
			using (frmListDevices form = new frmListDevices())
			{
				Func<string, byte[], object> call = (name, data) => typeof(frmListDevices)
					.GetMethod(name, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(form, new object[] { data });
				byte[] frame = (byte[])call("EncodeData", new byte[] { 2, 0x41, 0xFF });
				// The checksum is the low byte of 0x02 + 0x41 + 0xFF = 0x142.
				Assert.Equal(new byte[] { 0xFF, 0, 3, 2, 0x41, 0xFF, 0x42 }, frame);
				Assert.False((bool)call("IsDataValid", frame));
				frame[0] = 0;
				Assert.True((bool)call("IsDataValid", frame));
				frame[6] = 0x43;
				Assert.False((bool)call("IsDataValid", frame));
				Assert.False((bool)call("IsDataValid", new byte[] { 0, 0, 2, 2, 2 }));
				Assert.False((bool)call("IsDataValid", new byte[] { 0, 0, 1, 2 }));
			}
		}

		[Fact]
		public void ParseNeedsTheClosingFieldAndReadsMacBeforeName()
		{
			MirrorDeviceInfo info = new MirrorDeviceInfo();
			info.IP = "127.0.0.1";
			info.Mac = "M1";
			info.Name = "N1";
			info.MasterServer = true;
			string text = info.ToString();
			MirrorDeviceInfo back = new MirrorDeviceInfo();
			Assert.False(back.Parse(Encoding.UTF8.GetBytes(text)));
			Assert.False(back.Parse(Encoding.UTF8.GetBytes(text + ",--")));
			Assert.True(back.Parse(Encoding.UTF8.GetBytes(text + ",---")));
			Assert.Equal("M1", back.Mac);
			Assert.Equal("N1", back.Name);
			Assert.True(back.MasterServer);
		}

		[Fact]
		public void IsPairNeedsCrossedMacsAndTheSameServers()
		{
			MirrorDeviceInfo a = new MirrorDeviceInfo();
			MirrorDeviceInfo b = new MirrorDeviceInfo();
			a.Mac = "M1";
			b.Mac = "M2";
			a.Server1 = "S1";
			Assert.False(a.IsPair(b));
			a.MakePair(ref b);
			Assert.True(a.IsPair(b) && b.IsPair(a));
			b.Server4Port = 1;
			Assert.False(a.IsPair(b));
		}
	}
}
