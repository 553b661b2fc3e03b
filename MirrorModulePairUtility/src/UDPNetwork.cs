using System;
using System.Configuration;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using ALDEREL;

namespace MirrorModulePairUtility
{
	/// <summary>
	/// Listens for the reports the mirror modules send over UDP (the text MirrorDeviceInfo.Parse
	/// reads) and hands each one that parses to OnGetIpAndMac, from a background thread.
	/// The port is the appSettings key UdpPort, 13000 when unset.
	/// </summary>
	public class UDPNetwork
	{
		public UpdateMessageHandler OnGetIpAndMac;

		public int Port = Int32.Parse(ConfigurationManager.AppSettings["UdpPort"] ?? "13000");

		private UdpClient mClient;

		public void Start()
		{
			mClient = new UdpClient(new IPEndPoint(IPAddress.Any, Port));
			Thread thread = new Thread(Listen);
			thread.IsBackground = true;
			thread.Start(mClient);
		}

		private void Listen(object client)
		{
			UdpClient udp = (UdpClient)client;
			IPEndPoint from = null;
			try
			{
				while (true)
				{
					byte[] data = udp.Receive(ref from);
					MirrorDeviceInfo info = new MirrorDeviceInfo();
					if (info.Parse(data) && OnGetIpAndMac != null)
					{
						OnGetIpAndMac(info);
					}
				}
			}
			catch (SocketException)
			{
				// Stop closed the socket.
			}
			catch (ObjectDisposedException)
			{
			}
		}

		public void Stop()
		{
			if (mClient != null)
			{
				mClient.Close();
				mClient = null;
			}
		}
	}
}
