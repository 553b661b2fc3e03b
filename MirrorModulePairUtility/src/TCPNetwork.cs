using System;
using System.Configuration;
using System.Net;
using System.Net.Sockets;

namespace MirrorModulePairUtility
{
	/// <summary>
	/// One TCP session to a mirror module, carrying settings frames. The port is the appSettings
	/// key TcpPort, 13001 when unset.
	/// </summary>
	public class TCPNetwork
	{
		public IPAddress MirrorModule;

		public int Port = Int32.Parse(ConfigurationManager.AppSettings["TcpPort"] ?? "13001");

		private TcpClient mClient;

		public void Start()
		{
			mClient = new TcpClient(MirrorModule.AddressFamily);
			mClient.Connect(MirrorModule, Port);
		}

		public void StartCommunication(byte[] frame)
		{
			mClient.GetStream().Write(frame, 0, frame.Length);
		}

		public void Stop()
		{
			mClient.Close();
		}
	}
}
