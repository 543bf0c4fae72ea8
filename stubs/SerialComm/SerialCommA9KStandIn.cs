// A plain stand-in for the serial ActiveX control (SerialCommA9KLib) together with the unit behind
// it: neither the control nor a unit is available here, and Mono hosts no ActiveX. Outside Windows
// AxSerialCommA9K creates it by its ProgId and advises its event sink on its connection point.
// The unit's stored settings are kept in memory for the program's lifetime: Restore stores a
// file's bytes and mode, Backup writes them back. OpenCommPort prints the port settings and
// StrSendData the frame on standard output. Each end event is posted to the caller's UI thread
// after the call has returned.
// End statuses: 1 done, 2 failed (nothing stored / frame that does not parse), 3 no response
// (port closed), 5 stored mode differs.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;
using SerialCommA9KLib;

namespace SerialCommA9KStub
{
    [ComVisible(true)]
    [ProgId(SerialCommA9KStandIn.ProgIdName)]
    [ClassInterface(ClassInterfaceType.None)]
    public class SerialCommA9KStandIn : _DSerialCommA9K, IConnectionPointContainer, IConnectionPoint
    {
        public const string ProgIdName = "SerialCommA9KStub.SerialCommA9KStandIn";

        // The unit outlives any one control, so its memory is shared.
        private static byte[] s_StoredData;
        private static short s_StoredMode;

        private readonly Dictionary<int, _DSerialCommA9KEvents> m_Sinks = new Dictionary<int, _DSerialCommA9KEvents>();
        private int m_NextCookie = 1;
        private bool m_Open;
        private string m_Settings = "";

        #region _DSerialCommA9K
        public void AboutBox()
        {
        }

        public short OpenCommPort()
        {
            Console.WriteLine("OpenCommPort: " + m_Settings);
            m_Open = true;
            return 0;
        }

        public void CloseCommPort()
        {
            m_Open = false;
        }

        public void SetCommPort(short sPort, int lBaudrate, byte bByteSize, byte bParity, byte bStopBits, short sfParity)
        {
            m_Settings = "port=" + sPort + " baudrate=" + lBaudrate + " bytesize=" + bByteSize + " parity=" + bParity +
                " stopbits=" + bStopBits + " fparity=" + sfParity;
        }

        /// <summary>
        /// strData is two hex digits each for the command, the data length and every data byte.
        /// </summary>
        public short StrSendData(string strData)
        {
            short sts = 3;
            if (m_Open)
            {
                sts = 2;
                byte[] frame = ParseHex(strData);
                if (frame != null && frame.Length >= 2 && frame.Length == 2 + frame[1])
                {
                    Console.WriteLine("StrSendData: command=" + frame[0].ToString("X2") + " length=" + frame[1].ToString("X2") +
                        " data=" + BitConverter.ToString(frame, 2, frame[1]).Replace("-", " "));
                    sts = 1;
                }
            }
            PostEnd(delegate(_DSerialCommA9KEvents sink) { sink.ControlEnd(sts); });
            return 0;
        }

        public void Backup(string strFilePath, short sMode)
        {
            short sts = 3;
            if (m_Open)
            {
                if (s_StoredData == null)
                {
                    sts = 2;
                }
                else if (s_StoredMode != sMode)
                {
                    sts = 5;
                }
                else
                {
                    File.WriteAllBytes(strFilePath, s_StoredData);
                    sts = 1;
                }
            }
            PostEnd(delegate(_DSerialCommA9KEvents sink) { sink.BackupEnd(sts); });
        }

        public void Restore(string strFilePath, short sMode)
        {
            short sts = 3;
            if (m_Open)
            {
                s_StoredData = File.ReadAllBytes(strFilePath);
                s_StoredMode = sMode;
                sts = 1;
            }
            PostEnd(delegate(_DSerialCommA9KEvents sink) { sink.RestoreEnd(sts); });
        }
        #endregion

        #region IConnectionPointContainer
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotImplementedException();
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != typeof(_DSerialCommA9KEvents).GUID)
            {
                // CONNECT_E_NOCONNECTION
                throw new COMException("No such connection point.", unchecked((int)0x80040200));
            }
            ppCP = this;
        }
        #endregion

        #region IConnectionPoint
        public void GetConnectionInterface(out Guid pIID)
        {
            pIID = typeof(_DSerialCommA9KEvents).GUID;
        }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            ppCPC = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            lock (m_Sinks)
            {
                pdwCookie = m_NextCookie++;
                m_Sinks.Add(pdwCookie, (_DSerialCommA9KEvents)pUnkSink);
            }
        }

        public void Unadvise(int dwCookie)
        {
            lock (m_Sinks)
            {
                m_Sinks.Remove(dwCookie);
            }
        }

        public void EnumConnections(out IEnumConnections ppEnum)
        {
            throw new NotImplementedException();
        }
        #endregion

        /// <summary>
        /// Raises the end event on every advised sink once the call has returned: on the caller's
        /// synchronization context (the UI thread under Windows Forms), else on the thread pool.
        /// </summary>
        private void PostEnd(Action<_DSerialCommA9KEvents> raise)
        {
            SendOrPostCallback fire = delegate
            {
                List<_DSerialCommA9KEvents> sinks;
                lock (m_Sinks)
                {
                    sinks = new List<_DSerialCommA9KEvents>(m_Sinks.Values);
                }
                foreach (_DSerialCommA9KEvents sink in sinks)
                {
                    raise(sink);
                }
            };
            SynchronizationContext context = SynchronizationContext.Current;
            if (context != null)
            {
                context.Post(fire, null);
            }
            else
            {
                ThreadPool.QueueUserWorkItem(delegate { fire(null); });
            }
        }

        private static byte[] ParseHex(string text)
        {
            if (text == null || text.Length % 2 != 0)
            {
                return null;
            }
            byte[] bytes = new byte[text.Length / 2];
            for (int i = 0; i < bytes.Length; i++)
            {
                if (!byte.TryParse(text.Substring(i * 2, 2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, out bytes[i]))
                {
                    return null;
                }
            }
            return bytes;
        }
    }
}
