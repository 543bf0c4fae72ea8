/*
 * Declares the managed view of a COM control that is reached through IDispatch. _DSerialCommA9K
 * holds the callable methods for opening, configuring and closing a serial port, sending a string,
 * and backup and restore with a file path. _DSerialCommA9KEvents lists three callbacks the control
 * makes, each carrying a short status. None of these members has a managed body: the runtime turns
 * each call into an IDispatch invocation keyed by its DispId, so the DispId values must match the
 * control, whatever the method names or order. Managed code subscribes to the callbacks through
 * _DSerialCommA9KEvents_Event and the three delegate types at the end.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SerialCommA9KLib {
    [ComImport]
    [Guid("C921FCEC-62B1-4A7B-8CB6-DEB831C3D4FC")]
    [TypeLibType((short)TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DSerialCommA9K {
        /// <summary>
        /// DispId -552 is the standard dispatch ID for a control's About box, so a host can invoke
        /// it without knowing the method's name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(-552)]
        void AboutBox();

        /// <summary>
        /// The short result comes straight back from the control, and nothing here gives its values
        /// a meaning.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1)]
        short OpenCommPort();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2)]
        void CloseCommPort();

        /// <summary>
        /// The port settings go across IDispatch as six separate arguments rather than as one
        /// structure, and each takes the width declared here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(3)]
        void SetCommPort(short sPort, int lBaudrate, byte bByteSize, byte bParity, byte bStopBits, short sfParity);

        /// <summary>
        /// The text is marshaled as a BSTR, the COM string type that carries its own length.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4)]
        short StrSendData([MarshalAs(UnmanagedType.BStr)] string strData);

        /// <summary>
        /// Unlike OpenCommPort and StrSendData, this returns nothing to the caller, and no range
        /// for sMode is defined here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(5)]
        void Backup([MarshalAs(UnmanagedType.BStr)] string strFilePath, short sMode);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(6)]
        void Restore([MarshalAs(UnmanagedType.BStr)] string strFilePath, short sMode);
    }

    /// <summary>
    /// It shares its GUID with the default interface, so that new SerialCommA9K() in C# creates the coclass
    /// through the CoClass attribute.
    /// </summary>
    [ComImport]
    [TypeLibType((short)TypeLibTypeFlags.FDual | (short)TypeLibTypeFlags.FDispatchable)]
    [Guid("C921FCEC-62B1-4A7B-8CB6-DEB831C3D4FC")]
    [CoClass(typeof(SerialCommA9KClass))]
    public interface SerialCommA9K: _DSerialCommA9K {
    };

    /// <summary>
    /// This is the outgoing interface: the control calls these methods on a sink object. Its GUID
    /// differs from the control's and is the one to subscribe to.
    /// </summary>
    [ComImport]
    [TypeLibType((short)TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("B35A7F1E-0199-402D-8B1E-6F69FE652EBA")]
    public interface _DSerialCommA9KEvents {
        /// <summary>
        /// These DispIds are numbered apart from the control's own methods, because they belong to
        /// a different interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1)]
        void BackupEnd(short sSts);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2)]
        void RestoreEnd(short sSts);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(3)]
        void ControlEnd(short sSts);
    };

    /// <summary>
    /// The runtime hands a subscription on to the event provider, which advises a sink helper
    /// for each handler.
    /// </summary>
    [ComEventInterface(typeof(_DSerialCommA9KEvents), typeof(_DSerialCommA9KEvents_EventProvider))]
    public interface _DSerialCommA9KEvents_Event {
        /// <summary>
        /// Each event matches the callback of the same name in _DSerialCommA9KEvents.
        /// </summary>
        event _DSerialCommA9KEvents_BackupEndEventHandler BackupEnd;
        event _DSerialCommA9KEvents_RestoreEndEventHandler RestoreEnd;
        event _DSerialCommA9KEvents_ControlEndEventHandler ControlEnd;
    };

    /// <summary>
    /// ComVisible(false) keeps these delegates out of what COM sees, since only managed subscribers
    /// use them. Each one takes the single short status of its callback.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DSerialCommA9KEvents_BackupEndEventHandler (
                    short sSts);
    [ComVisible(false)]
    public delegate void _DSerialCommA9KEvents_RestoreEndEventHandler (
                    short sSts);
    [ComVisible(false)]
    public delegate void _DSerialCommA9KEvents_ControlEndEventHandler (
                    short sSts);
}
