/*
 * Hosts a COM serial-communication control inside a Windows Forms AxHost and exposes its methods
 * and events to .NET code. On Windows, AxHost creates the control and then calls AttachInterfaces,
 * which stores it in ocx, and CreateSink, which connects the event multicaster to it. Under Mono
 * on Linux or macOS, CreateHandle instead creates a COM object by ProgId and advises the
 * multicaster itself. Each public method throws InvalidActiveXStateException until ocx is set, and
 * otherwise forwards its arguments unchanged. COM event calls reach the multicaster, which wraps
 * the short status in an event object and raises the matching public event through the parent
 * control.
 */
namespace AxSerialCommA9KLib
{
    /// <summary>
    /// Makes BackupEnd the event the Forms designer wires up when the control is double-clicked.
    /// </summary>
    [System.ComponentModel.DefaultEvent("BackupEnd")]
    [System.ComponentModel.DesignTimeVisible(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{08c2251a-d06f-4776-8169-7e12ddf91122}")]
    public class AxSerialCommA9K : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Stays null until AttachInterfaces or, outside Windows, CreateHandle succeeds; every
        /// forwarding method checks it first.
        /// </summary>
        private SerialCommA9KLib._DSerialCommA9K ocx;
        
        /// <summary>
        /// Receives the COM event calls; it holds a reference back to this control so it can raise
        /// the public events.
        /// </summary>
        private AxSerialCommA9KEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Set only by CreateSink on Windows; the CreateHandle path outside Windows never assigns
        /// it.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        public AxSerialCommA9K() : 
                base("08c2251a-d06f-4776-8169-7e12ddf91122")
        {
            // Lets AxHost offer the control's own About box, which ends up in AboutBox below.
            this.SetAboutBoxDelegate(new AboutBoxDelegate(this.AboutBox));
        }
        
        /// <summary>
        /// Raised with this control as sender, not the COM object, and an event object carrying the
        /// control's sSts value.
        /// </summary>
        public event _DSerialCommA9KEvents_BackupEndEventHandler BackupEnd;
        
        public event _DSerialCommA9KEvents_RestoreEndEventHandler RestoreEnd;
        
        public event _DSerialCommA9KEvents_ControlEndEventHandler ControlEnd;
        
        public virtual void AboutBox()
        {
            // Every forwarding method uses the same guard, so a call made before the control
            // exists, or after creation failed, throws instead of dereferencing null.
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }
        
        public virtual short OpenCommPort()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OpenCommPort", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The short comes straight from the control; its meaning is not interpreted here.
            short returnValue = this.ocx.OpenCommPort();
            return returnValue;
        }
        
        public virtual void CloseCommPort()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CloseCommPort", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CloseCommPort();
        }
        
        /// <summary>
        /// All six values go to the control as given, with no range or validity check on this side.
        /// </summary>
        public virtual void SetCommPort(short sPort, int lBaudrate, byte bByteSize, byte bParity, byte bStopBits, short sfParity)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCommPort", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCommPort(sPort, lBaudrate, bByteSize, bParity, bStopBits, sfParity);
        }
        
        public virtual short StrSendData(string strData)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StrSendData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short returnValue = this.ocx.StrSendData(strData);
            return returnValue;
        }
        
        public virtual void Backup(string strFilePath, short sMode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Backup", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Backup(strFilePath, sMode);
        }
        
        public virtual void Restore(string strFilePath, short sMode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Restore", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Restore(strFilePath, sMode);
        }
        
        /// <summary>
        /// AxHost calls this after AttachInterfaces; if it fails, the catch drops the error and the
        /// three public events simply never fire.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxSerialCommA9KEventMulticaster(this);
                // ConnectionPointCookie looks up the connection point for the
                // _DSerialCommA9KEvents interface on ocx and advises the multicaster on it; when
                // ocx is null this throws and is caught above.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(SerialCommA9KLib._DSerialCommA9KEvents));
            }
            catch (System.Exception )
            {
            }
        }
        
        protected override void DetachSink()
        {
            try
            {
                // Exceptions from Disconnect, including the one thrown when cookie was never set,
                // are caught and dropped.
                this.cookie.Disconnect();
            }
            catch (System.Exception )
            {
            }
        }
        
        protected override void AttachInterfaces()
        {
            try
            {
                // If GetOcx returns an object that does not implement _DSerialCommA9K, the cast
                // throws, the catch swallows it, and ocx stays null.
                this.ocx = ((SerialCommA9KLib._DSerialCommA9K)(this.GetOcx()));
            }
            catch (System.Exception )
            {
            }
        }
        
        #region Outside Windows: the stand-in for the ActiveX control
        /// <summary>
        /// ProgId of the plain stand-in for the control and the unit behind it (stubs/SerialComm),
        /// which CreateObject makes from the program's folder.
        /// </summary>
        private const string StandInProgId = "SerialCommA9KStub.SerialCommA9KStandIn";

        /// <summary>
        /// True under Mono on Linux or macOS, where AxHost hosts no ActiveX: its SetVisibleCore
        /// throws NotImplementedException and its CreateHandle NotSupportedException.
        /// </summary>
        private static bool IsOutsideWindows
        {
            get
            {
                System.PlatformID platform = System.Environment.OSVersion.Platform;
                // On Windows, Platform is Win32NT, so this is false and every override below
                // defers to AxHost.
                return platform == System.PlatformID.Unix || platform == System.PlatformID.MacOSX;
            }
        }

        /// <summary>
        /// Outside Windows no window is made: the stand-in takes the ActiveX control's place, and
        /// the event multicaster is advised on its connection point as ConnectionPointCookie does
        /// on Windows. If that fails, ocx stays null as when AttachInterfaces fails.
        /// </summary>
        protected override void CreateHandle()
        {
            // On Windows the normal AxHost path creates the window and, through it, the ActiveX
            // control.
            if (!IsOutsideWindows)
            {
                base.CreateHandle();
                return;
            }
            // A repeated handle creation keeps the existing object, so no second COM object is
            // created and no second advise is made.
            if (this.ocx != null)
            {
                return;
            }
            // Without a window the control must not take the focus.
            this.SetStyle(System.Windows.Forms.ControlStyles.Selectable, false);
            try
            {
                // Late-binds by ProgId, so the program only needs that COM class registered at run
                // time, not referenced at compile time.
                object standIn = Microsoft.VisualBasic.Interaction.CreateObject(StandInProgId);
                // This is the same event interface GUID that CreateSink uses on Windows, so the
                // multicaster receives the same calls.
                System.Guid events = typeof(SerialCommA9KLib._DSerialCommA9KEvents).GUID;
                System.Runtime.InteropServices.ComTypes.IConnectionPoint point;
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)standIn).FindConnectionPoint(ref events, out point);
                this.eventMulticaster = new AxSerialCommA9KEventMulticaster(this);
                int adviseCookie;
                // The advise cookie is kept only in this local variable.
                point.Advise(this.eventMulticaster, out adviseCookie);
                // Assigned last, so an exception in any earlier step leaves ocx null and the
                // methods keep throwing InvalidActiveXStateException.
                this.ocx = (SerialCommA9KLib._DSerialCommA9K)standIn;
            }
            catch (System.Exception )
            {
            }
        }

        /// <summary>
        /// Outside Windows, visibility changes are ignored, because the base implementation would
        /// throw.
        /// </summary>
        protected override void SetVisibleCore(bool value)
        {
            if (!IsOutsideWindows)
            {
                base.SetVisibleCore(value);
            }
        }

        protected override bool ProcessMnemonic(char charCode)
        {
            // Outside Windows this short-circuits to false without calling the base, so mnemonics
            // are never handled there.
            return !IsOutsideWindows && base.ProcessMnemonic(charCode);
        }
        #endregion
        
        /// <summary>
        /// Invoked only by the multicaster; the null check skips raising the event when nobody has
        /// subscribed.
        /// </summary>
        internal void RaiseOnBackupEnd(object sender, _DSerialCommA9KEvents_BackupEndEvent e)
        {
            if ((this.BackupEnd != null))
            {
                this.BackupEnd(sender, e);
            }
        }
        
        internal void RaiseOnRestoreEnd(object sender, _DSerialCommA9KEvents_RestoreEndEvent e)
        {
            if ((this.RestoreEnd != null))
            {
                this.RestoreEnd(sender, e);
            }
        }
        
        internal void RaiseOnControlEnd(object sender, _DSerialCommA9KEvents_ControlEndEvent e)
        {
            if ((this.ControlEnd != null))
            {
                this.ControlEnd(sender, e);
            }
        }
    }
    
    /// <summary>
    /// Carries the single short the control passes with BackupEnd; the field is public and writable
    /// by handlers.
    /// </summary>
    public class _DSerialCommA9KEvents_BackupEndEvent
    {
        
        public short sSts;
        
        public _DSerialCommA9KEvents_BackupEndEvent(short sSts)
        {
            this.sSts = sSts;
        }
    }
    
    public class _DSerialCommA9KEvents_RestoreEndEvent
    {
        
        public short sSts;
        
        public _DSerialCommA9KEvents_RestoreEndEvent(short sSts)
        {
            this.sSts = sSts;
        }
    }
    
    public class _DSerialCommA9KEvents_ControlEndEvent
    {
        
        public short sSts;
        
        public _DSerialCommA9KEvents_ControlEndEvent(short sSts)
        {
            this.sSts = sSts;
        }
    }
    
    /// <summary>
    /// ClassInterfaceType.None hides any generated class interface from COM, so the connection
    /// point sees the object only through _DSerialCommA9KEvents.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxSerialCommA9KEventMulticaster : SerialCommA9KLib._DSerialCommA9KEvents
    {
        
        /// <summary>
        /// Set once in the constructor and used as the sender of every raised event.
        /// </summary>
        private AxSerialCommA9K parent;
        
        public AxSerialCommA9KEventMulticaster(AxSerialCommA9K parent)
        {
            this.parent = parent;
        }
        
        /// <summary>
        /// Called by the COM object when it fires BackupEnd; the status is wrapped and handed to
        /// the parent unchanged.
        /// </summary>
        public virtual void BackupEnd(short sSts)
        {
            _DSerialCommA9KEvents_BackupEndEvent e = new _DSerialCommA9KEvents_BackupEndEvent(sSts);
            this.parent.RaiseOnBackupEnd(this.parent, e);
        }
        
        /// <summary>
        /// Same path as BackupEnd, ending in the parent's RestoreEnd event.
        /// </summary>
        public virtual void RestoreEnd(short sSts)
        {
            _DSerialCommA9KEvents_RestoreEndEvent e = new _DSerialCommA9KEvents_RestoreEndEvent(sSts);
            this.parent.RaiseOnRestoreEnd(this.parent, e);
        }
        
        /// <summary>
        /// Same path as BackupEnd, ending in the parent's ControlEnd event.
        /// </summary>
        public virtual void ControlEnd(short sSts)
        {
            _DSerialCommA9KEvents_ControlEndEvent e = new _DSerialCommA9KEvents_ControlEndEvent(sSts);
            this.parent.RaiseOnControlEnd(this.parent, e);
        }
    }
    
    /// <summary>
    /// Handler signatures for the three public events; each receives the hosting control as sender.
    /// </summary>
    public delegate void _DSerialCommA9KEvents_BackupEndEventHandler(object sender, _DSerialCommA9KEvents_BackupEndEvent e);
    
    public delegate void _DSerialCommA9KEvents_ControlEndEventHandler(object sender, _DSerialCommA9KEvents_ControlEndEvent e);
    
    public delegate void _DSerialCommA9KEvents_RestoreEndEventHandler(object sender, _DSerialCommA9KEvents_RestoreEndEvent e);
}
