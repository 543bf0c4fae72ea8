/*
 * Provides the managed side of the control's event wiring and the creatable class behind it.
 * _DSerialCommA9KEvents_SinkHelper is the object that COM calls when the control raises an event.
 * It holds one delegate per event and passes the short status to it, plus an integer cookie field.
 * SerialCommA9KClass binds the coclass GUID to the control's methods and events, which are all
 * declared extern so the runtime supplies their bodies and dispatch.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SerialCommA9KLib
{
    /// <summary>
    /// The type is hidden from type library browsers and has no class interface, so COM sees only
    /// the _DSerialCommA9KEvents methods it implements.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DSerialCommA9KEvents_SinkHelper : _DSerialCommA9KEvents
    {
        /// <summary>
        /// This starts at 0 from the constructor and is public, so other code can store a value in
        /// it.
        /// </summary>
        public int m_dwCookie;

        public _DSerialCommA9KEvents_BackupEndEventHandler m_BackupEndDelegate;

        public _DSerialCommA9KEvents_RestoreEndEventHandler m_RestoreEndDelegate;

        public _DSerialCommA9KEvents_ControlEndEventHandler m_ControlEndDelegate;

        /// <summary>
        /// The status is passed on unchanged. If no delegate is assigned, the call returns without
        /// doing anything and without an error.
        /// </summary>
        public void BackupEnd(short a)
        {
            if (m_BackupEndDelegate != null)
            {
                m_BackupEndDelegate(a);
            }
        }

        /// <summary>
        /// Like BackupEnd, this is silently ignored while m_RestoreEndDelegate is null.
        /// </summary>
        public void RestoreEnd(short a)
        {
            if (m_RestoreEndDelegate != null)
            {
                m_RestoreEndDelegate(a);
            }
        }

        /// <summary>
        /// Like BackupEnd, this is silently ignored while m_ControlEndDelegate is null.
        /// </summary>
        public void ControlEnd(short a)
        {
            if (m_ControlEndDelegate != null)
            {
                m_ControlEndDelegate(a);
            }
        }

        /// <summary>
        /// Because the constructor is internal, only code in this assembly can create a sink.
        /// </summary>
        internal _DSerialCommA9KEvents_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }

    /// <summary>
    /// ComSourceInterfaces takes a null-terminated list of event interface names, and here the list
    /// holds only _DSerialCommA9KEvents.
    /// </summary>
    [ComImport]
    [ComSourceInterfaces("SerialCommA9KLib._DSerialCommA9KEvents\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("08C2251A-D06F-4776-8169-7E12DDF91122")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    public class SerialCommA9KClass : _DSerialCommA9K, SerialCommA9K, _DSerialCommA9KEvents_Event
    {
        /// <summary>
        /// Every member here is extern with a Runtime code type. The runtime creates the COM object
        /// for this class's GUID and routes each call to the control by DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(-552)]
        public virtual extern void AboutBox();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1)]
        public virtual extern short OpenCommPort();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2)]
        public virtual extern void CloseCommPort();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(3)]
        public virtual extern void SetCommPort(short sPort, int lBaudrate, byte bByteSize, byte bParity, byte bStopBits, short sfParity);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4)]
        public virtual extern short StrSendData([MarshalAs(UnmanagedType.BStr)] string strData);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(5)]
        public virtual extern void Backup([MarshalAs(UnmanagedType.BStr)] string strFilePath, short sMode);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(6)]
        public virtual extern void Restore([MarshalAs(UnmanagedType.BStr)] string strFilePath, short sMode);

        /// <summary>
        /// Adding or removing a handler on these extern events is done by the runtime, which hands
        /// it to the event provider named on _DSerialCommA9KEvents_Event.
        /// </summary>
        public virtual extern event _DSerialCommA9KEvents_BackupEndEventHandler BackupEnd;

        public virtual extern event _DSerialCommA9KEvents_RestoreEndEventHandler RestoreEnd;

        public virtual extern event _DSerialCommA9KEvents_ControlEndEventHandler ControlEnd;
    }
}
