namespace MirrorModulePairUtility
{
	public static class Helpfunc
	{
		/// <summary>
		/// The frame checksum: the low byte of the sum of all bytes, the rule the product's other
		/// device frames use.
		/// </summary>
		public static byte CheckSum(byte[] data)
		{
			int sum = 0;
			foreach (byte b in data)
			{
				sum += b;
			}
			return (byte)(sum & 0xFF);
		}
	}
}
