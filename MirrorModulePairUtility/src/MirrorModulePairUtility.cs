/*
 * Holds one mirror device's configuration (its MAC, its partner's MAC, four server host and port
 * pairs, IP, master flag, timeout and firmware) and moves it to and from comma-separated text.
 * Parse reads a UTF-8 record into the fields, and ToString writes them back in the same field
 * order but without the trailing "---" marker that Parse requires. MakePair links two instances by
 * cross-setting their remote MACs and copying this device's servers onto the other, and IsPair
 * checks for that same relationship. A delegate passes an instance to handlers.
 */
using System;
using System.Text;

namespace MirrorModulePairUtility
{
    public class MirrorDeviceInfo
    {
        public string Name;

        public string Mac;
        public string RemoteMac;
 
        public string Server1;
        public string Server2;
        public string Server3;
        public string Server4;

        /// <summary>
        /// Each port keeps 8005 until Parse or MakePair overwrites it.
        /// </summary>
        public int Server1Port = 8005;
        public int Server2Port = 8005;
        public int Server3Port = 8005;
        public int Server4Port = 8005;

        public string IP;

        public bool MasterServer;

        public int Timeout = 200;

        public string FirmwareVersion = "1.0.2";

        /// <summary>
        /// Two records form a pair only when each RemoteMac names the other's Mac and all four
        /// server hosts and ports match; string == is ordinal and case-sensitive, so "aa" and "AA"
        /// differ.
        /// </summary>
        public bool IsPair( MirrorDeviceInfo info )
        {
            if (!ValidMacAddress (Mac) || !ValidMacAddress (RemoteMac))
            {
                return false;
            }

            if (!ValidMacAddress (info.Mac) || !ValidMacAddress (info.RemoteMac))
            {
                return false;
            }

            if (Mac == info.RemoteMac && RemoteMac == info.Mac)
            {
                if (Server1 != info.Server1 || Server1Port != info.Server1Port || 
                    Server2 != info.Server2 || Server2Port != info.Server2Port ||
                    Server3 != info.Server3 || Server3Port != info.Server3Port ||
                    Server4 != info.Server4 || Server4Port != info.Server4Port)
                {
                    return false;
                }
                else
                {
                    return true;
                }
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// Only this device's RemoteMac changes on this side, while info receives this device's Mac
        /// and server settings, so afterwards both sides meet the MAC and server comparisons in
        /// IsPair.
        /// </summary>
        public void MakePair( ref MirrorDeviceInfo info )
        {
            RemoteMac = info.Mac;
            info.RemoteMac = Mac;

            info.Server1 = Server1;
            info.Server1Port = Server1Port;

            info.Server2 = Server2;
            info.Server2Port = Server2Port;

            info.Server3 = Server3;
            info.Server3Port = Server3Port;

            info.Server4 = Server4;
            info.Server4Port = Server4Port;
        }

        public bool IsSameDevice( MirrorDeviceInfo info )
        {
            if (Mac == info.Mac)
            {
                return true;
            }
            return false;
        }

        public static bool ValidMacAddress(string mac)
        {
            return true;
        }

        /// <summary>
        /// Returns 11 display entries in a fixed order; the four ports are left out, and null
        /// fields stay null in the array.
        /// </summary>
        public string[] GetDescripation()
        {
            string[] discriptation = new string[11];
            discriptation[0] = IP;
            discriptation[1] = Name;
            discriptation[2] = Mac;
            discriptation[3] = RemoteMac;
            discriptation[4] = Server1;
            discriptation[5] = Server2;
            discriptation[6] = Server3;
            discriptation[7] = Server4;
            discriptation[8] = MasterServer.ToString();
            discriptation[9] = Timeout.ToString();
            discriptation[10] = FirmwareVersion;
            
            return discriptation;
        }

        /// <summary>
        /// A full record needs at least 16 fields, such as
        /// "ip,mac,name,remote,s1,s2,s3,s4,8005,8005,8005,8005,True,200,1.0.2,---"; too few fields
        /// or a non-numeric port or timeout throws and yields false.
        /// </summary>
        public bool Parse( byte[] data )
        {
            bool bRetVal = false;

            string ackString = Encoding.UTF8.GetString(data, 0, data.Length);

            string[] temp = ackString.Split(',');

            try
            {
                IP = temp[0];
                Name = temp[2];
                Mac = temp[1].Trim();
                RemoteMac = temp[3].Trim();
                
                Server1 = temp[4].Trim();
                Server2 = temp[5].Trim();
                Server3 = temp[6].Trim();
                Server4 = temp[7].Trim();

                Server1Port = Int32.Parse(temp[8]);
                Server2Port = Int32.Parse(temp[9]);
                Server3Port = Int32.Parse(temp[10]);
                Server4Port = Int32.Parse(temp[11]);

                // Only the exact text "True", as bool.ToString writes it, sets the flag; "true"
                // gives false.
                MasterServer = (temp[12] == "True") ? true : false;

                Timeout = Int32.Parse(temp[13]);

                FirmwareVersion = temp[14];

                // The 16th field must equal "---" exactly. Fields assigned before a failure keep
                // their new values even when false is returned.
                if (temp[15] == "---")
                {
                    bRetVal = true;
                }
            }
            catch
            {
                bRetVal = false;
            }

            return bRetVal;
        }

        /// <summary>
        /// Declared with new, so it hides object.ToString instead of overriding it, and only calls
        /// made through a MirrorDeviceInfo-typed reference reach it.
        /// </summary>
        public new string ToString()
        {
            return IP + "," + Mac + "," + Name + "," + RemoteMac + ","
                + Server1 + "," + Server2 + "," + Server3 + "," + Server4 + ","
                + Server1Port.ToString() + "," + Server2Port.ToString() + "," + Server3Port.ToString() + "," + Server4Port.ToString() + ","
                + MasterServer.ToString() + "," + Timeout.ToString() + "," + FirmwareVersion;
        }
    }
}

namespace ALDEREL
{
    /// <summary>
    /// Handlers receive the whole device record as their only argument.
    /// </summary>
    public delegate void UpdateMessageHandler(MirrorModulePairUtility.MirrorDeviceInfo info);
}
