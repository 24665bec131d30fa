/*
 * Hosts the VBHIDComm ActiveX control inside Windows Forms and exposes its properties, methods and
 * callbacks as .NET members. AxHIDComm gets the control's COM interface into ocx through
 * AttachInterfaces. Every wrapper member then checks ocx and forwards the call, and throws
 * InvalidActiveXStateException while the control is not yet available. CreateSink registers an
 * AxHIDCommEventMulticaster with the control's connection point, so the control's callbacks arrive
 * at the multicaster. The multicaster packs their arguments into one of the small event classes at
 * the end and passes them to AxHIDComm's Raise methods, which invoke whatever handlers the public
 * events have stored in the private delegate fields.
 */
namespace AxVBHIDComm {
    using System;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms.Design;
    using System.Windows.Forms;
    
    
    /// <summary>
    /// Receives the control's outgoing calls through the __HIDComm interface.
    /// ClassInterfaceType.None keeps COM from seeing a class interface of its own, so the
    /// connection point sees only the implemented interface. Each method wraps its integer
    /// arguments in a new event object and hands it to the matching Raise method of the owning
    /// AxHIDComm. The sender is that AxHIDComm, not the COM object.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxHIDCommEventMulticaster : VBHIDComm.__HIDComm {
        
        /// <summary>
        /// Owning wrapper, set once in the constructor and used by every callback. A multicaster
        /// built with null would throw NullReferenceException on its first callback.
        /// </summary>
        private AxHIDComm parent;
        
        public AxHIDCommEventMulticaster(AxHIDComm parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// For example, a call ConnectSuccess(0) reaches subscribers with sender set to the owning
        /// AxHIDComm and e.status equal to 0.
        /// </summary>
        public virtual void ConnectSuccess(int status) {
            this.parent.RaiseOnConnectSuccess(parent, new __HIDComm_ConnectSuccessEvent(status));
        }
        
        public virtual void ConnectFailure(int status) {
            this.parent.RaiseOnConnectFailure(parent, new __HIDComm_ConnectFailureEvent(status));
        }
        
        /// <summary>
        /// Both values are copied unchanged into the event object. For example, ReadSuccess(0, 64)
        /// gives handlers e.status == 0 and e.bytesRead == 64.
        /// </summary>
        public virtual void ReadSuccess(int status, int bytesRead) {
            this.parent.RaiseOnReadSuccess(parent, new __HIDComm_ReadSuccessEvent(status, bytesRead));
        }
        
        /// <summary>
        /// Same shape as ReadSuccess; the failure is told apart only by which event is raised, not
        /// by any check of the values here.
        /// </summary>
        public virtual void ReadFailure(int status, int bytesRead) {
            this.parent.RaiseOnReadFailure(parent, new __HIDComm_ReadFailureEvent(status, bytesRead));
        }
        
        public virtual void WriteSuccess(int status, int bytesWritten) {
            this.parent.RaiseOnWriteSuccess(parent, new __HIDComm_WriteSuccessEvent(status, bytesWritten));
        }
        
        public virtual void WriteFailure(int status, int bytesWritten) {
            this.parent.RaiseOnWriteFailure(parent, new __HIDComm_WriteFailureEvent(status, bytesWritten));
        }
        
        /// <summary>
        /// Passes the status straight through; nothing in the wrapper changes its own state when
        /// the control reports a disconnect.
        /// </summary>
        public virtual void Disconnected(int status) {
            this.parent.RaiseOnDisconnected(parent, new __HIDComm_DisconnectedEvent(status));
        }
    }
    
    /// <summary>
    /// The CLSID in this attribute and the string passed to the base constructor must match,
    /// because AxHost creates the COM object from that identifier. DefaultEvent makes the designer
    /// open a ConnectSuccess handler when the control is double-clicked.
    /// </summary>
    [AxHost.ClsidAttribute("{a63339e5-3543-412e-88cf-ddfc35b36dc9}")]
    [DefaultEvent("ConnectSuccess")]
    [DesignTimeVisible(true)]
    public class AxHIDComm : AxHost {
        
        /// <summary>
        /// COM interface of the hosted control. It stays null until AttachInterfaces succeeds, and
        /// every public member below checks it first.
        /// </summary>
        private VBHIDComm._HIDComm ocx;
        
        /// <summary>
        /// Holds the sink that CreateSink passes to the connection point.
        /// </summary>
        private AxHIDCommEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Connection-point registration made in CreateSink. DetachSink calls Disconnect on it to
        /// stop callbacks.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
        
        /// <summary>
        /// Backing delegate for ConnectSuccess. It is null while nothing is subscribed, which is
        /// why the Raise method tests it before invoking. The fields below follow the same pattern
        /// for the other events.
        /// </summary>
        private __HIDComm_ConnectSuccessEventHandler _ConnectSuccessEvent;
        
        private __HIDComm_ConnectFailureEventHandler _ConnectFailureEvent;
        
        private __HIDComm_ReadSuccessEventHandler _ReadSuccessEvent;
        
        private __HIDComm_ReadFailureEventHandler _ReadFailureEvent;
        
        private __HIDComm_WriteSuccessEventHandler _WriteSuccessEvent;
        
        private __HIDComm_WriteFailureEventHandler _WriteFailureEvent;
        
        private __HIDComm_DisconnectedEventHandler _DisconnectedEvent;
        
        /// <summary>
        /// Passes the CLSID to AxHost and routes the designer's About-box command to ShowAbout,
        /// which itself needs ocx to be set.
        /// </summary>
        public AxHIDComm() : 
                base("a63339e5-3543-412e-88cf-ddfc35b36dc9") {
            this.SetAboutBoxDelegate(new AboutBoxDelegate(this.ShowAbout));
        }
        
        /// <summary>
        /// Read-only property. Like the others here, it throws InvalidActiveXStateException with
        /// the property name and PropertyGet when ocx is null; otherwise it returns the control's
        /// value as is. Hidden keeps the designer from writing the value into form code.
        /// </summary>
        [DispId(1745027089)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short VID {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("VID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VID;
            }
        }
        
        [DispId(1745027088)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short PID {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("PID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PID;
            }
        }
        
        [DispId(1745027087)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short Version {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Version", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Version;
            }
        }
        
        [DispId(1745027086)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Manufacturer {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Manufacturer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Manufacturer;
            }
        }
        
        [DispId(1745027085)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Product {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Product", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Product;
            }
        }
        
        [DispId(1745027084)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Serial {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Serial", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Serial;
            }
        }
        
        [DispId(1745027083)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short Usage {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Usage", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Usage;
            }
        }
        
        [DispId(1745027082)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short UsagePage {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("UsagePage", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UsagePage;
            }
        }
        
        /// <summary>
        /// Reads the control's flag on each access; the wrapper keeps no copy of it.
        /// </summary>
        [DispId(1745027081)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Connected {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Connected", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Connected;
            }
        }
        
        /// <summary>
        /// The only property with a setter. The value is written straight through to the control,
        /// so it cannot be set before ocx exists, and Hidden stops the designer from persisting it.
        /// The wrapper does no range check on the value.
        /// </summary>
        [DispId(1745027072)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TimeOut {
            get {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("TimeOut", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TimeOut;
            }
            set {
                if ((this.ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("TimeOut", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TimeOut = value;
            }
        }
        
        /// <summary>
        /// Subscriptions are combined into the backing field inside add and remove.
        /// MethodImplOptions.Synchronized runs these under a lock on this instance, so concurrent
        /// subscribers do not lose each other's changes. Adding the same handler twice makes it run
        /// twice. Remove drops one occurrence, and removing the last handler sets the field back to
        /// null.
        /// </summary>
        public event __HIDComm_ConnectSuccessEventHandler ConnectSuccess {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._ConnectSuccessEvent = ((__HIDComm_ConnectSuccessEventHandler)(System.Delegate.Combine(this._ConnectSuccessEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._ConnectSuccessEvent = ((__HIDComm_ConnectSuccessEventHandler)(System.Delegate.Remove(this._ConnectSuccessEvent, value)));
            }
        }
        
        /// <summary>
        /// Same add and remove pattern as ConnectSuccess, on _ConnectFailureEvent.
        /// </summary>
        public event __HIDComm_ConnectFailureEventHandler ConnectFailure {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._ConnectFailureEvent = ((__HIDComm_ConnectFailureEventHandler)(System.Delegate.Combine(this._ConnectFailureEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._ConnectFailureEvent = ((__HIDComm_ConnectFailureEventHandler)(System.Delegate.Remove(this._ConnectFailureEvent, value)));
            }
        }
        
        /// <summary>
        /// Same pattern; handlers receive the byte count together with the status.
        /// </summary>
        public event __HIDComm_ReadSuccessEventHandler ReadSuccess {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._ReadSuccessEvent = ((__HIDComm_ReadSuccessEventHandler)(System.Delegate.Combine(this._ReadSuccessEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._ReadSuccessEvent = ((__HIDComm_ReadSuccessEventHandler)(System.Delegate.Remove(this._ReadSuccessEvent, value)));
            }
        }
        
        public event __HIDComm_ReadFailureEventHandler ReadFailure {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._ReadFailureEvent = ((__HIDComm_ReadFailureEventHandler)(System.Delegate.Combine(this._ReadFailureEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._ReadFailureEvent = ((__HIDComm_ReadFailureEventHandler)(System.Delegate.Remove(this._ReadFailureEvent, value)));
            }
        }
        
        public event __HIDComm_WriteSuccessEventHandler WriteSuccess {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._WriteSuccessEvent = ((__HIDComm_WriteSuccessEventHandler)(System.Delegate.Combine(this._WriteSuccessEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._WriteSuccessEvent = ((__HIDComm_WriteSuccessEventHandler)(System.Delegate.Remove(this._WriteSuccessEvent, value)));
            }
        }
        
        public event __HIDComm_WriteFailureEventHandler WriteFailure {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._WriteFailureEvent = ((__HIDComm_WriteFailureEventHandler)(System.Delegate.Combine(this._WriteFailureEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._WriteFailureEvent = ((__HIDComm_WriteFailureEventHandler)(System.Delegate.Remove(this._WriteFailureEvent, value)));
            }
        }
        
        /// <summary>
        /// Same pattern, on _DisconnectedEvent.
        /// </summary>
        public event __HIDComm_DisconnectedEventHandler Disconnected {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this._DisconnectedEvent = ((__HIDComm_DisconnectedEventHandler)(System.Delegate.Combine(this._DisconnectedEvent, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this._DisconnectedEvent = ((__HIDComm_DisconnectedEventHandler)(System.Delegate.Remove(this._DisconnectedEvent, value)));
            }
        }
        
        /// <summary>
        /// Forwards to the control and returns whatever array it produces for the requested size.
        /// The wrapper neither checks size nor alters the result.
        /// </summary>
        public virtual System.Array GetFeature(int size) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("GetFeature", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFeature(size);
        }
        
        /// <summary>
        /// Both arguments are passed by ref, so the caller's buffer and size variables receive any
        /// values the control assigns to them during the call.
        /// </summary>
        public virtual void WriteTo(ref System.Array buffer, ref int size) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("WriteTo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WriteTo(ref buffer, ref size);
        }
        
        /// <summary>
        /// buffer is passed by ref while size is passed by value. The boolean result comes from the
        /// control unchanged.
        /// </summary>
        public virtual bool SetFeature(ref System.Array buffer, int size) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SetFeature", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFeature(ref buffer, size);
        }
        
        /// <summary>
        /// Also reached from the designer through the AboutBoxDelegate set in the constructor, and
        /// it throws if invoked before ocx is set.
        /// </summary>
        public virtual void ShowAbout() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("ShowAbout", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowAbout();
        }
        
        public virtual void Uninit() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Uninit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Uninit();
        }
        
        /// <summary>
        /// Returns the control's result as a plain object, so callers must cast it to the type they
        /// expect.
        /// </summary>
        public virtual object Browse() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Browse", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Browse();
        }
        
        /// <summary>
        /// The int returned by the control is passed back untouched and is never turned into an
        /// exception.
        /// </summary>
        public virtual int Connect() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Connect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Connect();
        }
        
        /// <summary>
        /// path is passed by ref, so any change the control makes to the string is visible to the
        /// caller after the call.
        /// </summary>
        public virtual int ConnectToPath(ref string path) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("ConnectToPath", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ConnectToPath(ref path);
        }
        
        public virtual void Disconnect() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Disconnect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Disconnect();
        }
        
        /// <summary>
        /// Read access is exposed as a method, not a property. The method name goes into the
        /// exception message, and each call reads the control's ReportID again. The Match getters
        /// below follow the same form.
        /// </summary>
        public virtual byte get_ReportID() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_ReportID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReportID;
        }
        
        public virtual int get_MatchVID() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchVID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchVID;
        }
        
        public virtual int get_MatchPID() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchPID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchPID;
        }
        
        public virtual int get_MatchVersion() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchVersion;
        }
        
        public virtual short get_MatchMethod() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchMethod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchMethod;
        }
        
        public virtual string get_MatchManufacturer() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchManufacturer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchManufacturer;
        }
        
        public virtual string get_MatchProduct() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchProduct", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchProduct;
        }
        
        public virtual string get_MatchSerial() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_MatchSerial", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatchSerial;
        }
        
        /// <summary>
        /// size goes in by ref, so the caller's variable holds whatever value the control leaves in
        /// it, alongside the returned array.
        /// </summary>
        public virtual System.Array ReadFrom(ref int size) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("ReadFrom", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReadFrom(ref size);
        }
        
        /// <summary>
        /// Builds the multicaster and connects it to the control's __HIDComm connection point,
        /// which relies on ocx having been set by AttachInterfaces. Any exception is caught and
        /// dropped. If connecting fails, the wrapper still forwards calls, but none of its events
        /// fire and cookie stays null.
        /// </summary>
        protected override void CreateSink() {
            try {
                this.eventMulticaster = new AxHIDCommEventMulticaster(this);
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(VBHIDComm.__HIDComm));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Stops callbacks by disconnecting the cookie. If CreateSink never set cookie, the
        /// resulting NullReferenceException is absorbed by the catch, so this method does not throw
        /// either way.
        /// </summary>
        protected override void DetachSink() {
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Casts the object AxHost created to the _HIDComm interface. If the cast fails, the
        /// exception is dropped and ocx stays null, so every wrapper member then throws
        /// InvalidActiveXStateException instead of a cast error.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((VBHIDComm._HIDComm)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Called from the multicaster. It invokes all ConnectSuccess subscribers in subscription
        /// order, on whatever thread called the multicaster, and does nothing when none are
        /// subscribed. An exception from a handler propagates back out through the multicaster.
        /// </summary>
        internal void RaiseOnConnectSuccess(object sender, __HIDComm_ConnectSuccessEvent e) {
            if ((this._ConnectSuccessEvent != null)) {
                this._ConnectSuccessEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Same null test and invocation as RaiseOnConnectSuccess, for ConnectFailure subscribers.
        /// </summary>
        internal void RaiseOnConnectFailure(object sender, __HIDComm_ConnectFailureEvent e) {
            if ((this._ConnectFailureEvent != null)) {
                this._ConnectFailureEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Passes the multicaster's event object through unchanged, so every ReadSuccess handler
        /// sees the same instance and any field change one handler makes is seen by the next.
        /// </summary>
        internal void RaiseOnReadSuccess(object sender, __HIDComm_ReadSuccessEvent e) {
            if ((this._ReadSuccessEvent != null)) {
                this._ReadSuccessEvent(sender, e);
            }
        }
        
        internal void RaiseOnReadFailure(object sender, __HIDComm_ReadFailureEvent e) {
            if ((this._ReadFailureEvent != null)) {
                this._ReadFailureEvent(sender, e);
            }
        }
        
        internal void RaiseOnWriteSuccess(object sender, __HIDComm_WriteSuccessEvent e) {
            if ((this._WriteSuccessEvent != null)) {
                this._WriteSuccessEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Same null test and invocation, for WriteFailure subscribers.
        /// </summary>
        internal void RaiseOnWriteFailure(object sender, __HIDComm_WriteFailureEvent e) {
            if ((this._WriteFailureEvent != null)) {
                this._WriteFailureEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Last of the Raise methods; with no Disconnected subscribers the callback is simply
        /// dropped.
        /// </summary>
        internal void RaiseOnDisconnected(object sender, __HIDComm_DisconnectedEvent e) {
            if ((this._DisconnectedEvent != null)) {
                this._DisconnectedEvent(sender, e);
            }
        }
    }
    
    /// <summary>
    /// Handler signature shared in form by all the events: sender is the AxHIDComm, and e carries
    /// the callback's arguments.
    /// </summary>
    public delegate void __HIDComm_ConnectSuccessEventHandler(object sender, __HIDComm_ConnectSuccessEvent e);
    
    public delegate void __HIDComm_ConnectFailureEventHandler(object sender, __HIDComm_ConnectFailureEvent e);
    
    public delegate void __HIDComm_ReadSuccessEventHandler(object sender, __HIDComm_ReadSuccessEvent e);
    
    public delegate void __HIDComm_ReadFailureEventHandler(object sender, __HIDComm_ReadFailureEvent e);
    
    public delegate void __HIDComm_WriteSuccessEventHandler(object sender, __HIDComm_WriteSuccessEvent e);
    
    public delegate void __HIDComm_WriteFailureEventHandler(object sender, __HIDComm_WriteFailureEvent e);
    
    public delegate void __HIDComm_DisconnectedEventHandler(object sender, __HIDComm_DisconnectedEvent e);
    
    /// <summary>
    /// Holds the status passed with ConnectSuccess. It is a public field rather than a property and
    /// does not derive from EventArgs, so handlers read e.status directly.
    /// </summary>
    public class __HIDComm_ConnectSuccessEvent {
        
        public int status;
        
        public __HIDComm_ConnectSuccessEvent(int status) {
            this.status = status;
        }
    }
    
    public class __HIDComm_ConnectFailureEvent {
        
        public int status;
        
        public __HIDComm_ConnectFailureEvent(int status) {
            this.status = status;
        }
    }
    
    /// <summary>
    /// Carries both the status and the byte count the control reported for the read.
    /// </summary>
    public class __HIDComm_ReadSuccessEvent {
        
        public int status;
        
        public int bytesRead;
        
        public __HIDComm_ReadSuccessEvent(int status, int bytesRead) {
            this.status = status;
            this.bytesRead = bytesRead;
        }
    }
    
    /// <summary>
    /// Same two fields as the success case, filled from the ReadFailure callback.
    /// </summary>
    public class __HIDComm_ReadFailureEvent {
        
        public int status;
        
        public int bytesRead;
        
        public __HIDComm_ReadFailureEvent(int status, int bytesRead) {
            this.status = status;
            this.bytesRead = bytesRead;
        }
    }
    
    /// <summary>
    /// Carries the status and the byte count the control reported for the write.
    /// </summary>
    public class __HIDComm_WriteSuccessEvent {
        
        public int status;
        
        public int bytesWritten;
        
        public __HIDComm_WriteSuccessEvent(int status, int bytesWritten) {
            this.status = status;
            this.bytesWritten = bytesWritten;
        }
    }
    
    public class __HIDComm_WriteFailureEvent {
        
        public int status;
        
        public int bytesWritten;
        
        public __HIDComm_WriteFailureEvent(int status, int bytesWritten) {
            this.status = status;
            this.bytesWritten = bytesWritten;
        }
    }
    
    /// <summary>
    /// Holds only the status from the Disconnected callback.
    /// </summary>
    public class __HIDComm_DisconnectedEvent {
        
        public int status;
        
        public __HIDComm_DisconnectedEvent(int status) {
            this.status = status;
        }
    }
}
