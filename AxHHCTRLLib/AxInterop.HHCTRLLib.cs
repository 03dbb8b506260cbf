/*
 * Wraps three ActiveX controls, each chosen by its own class id, as Windows Forms controls that
 * share one COM interface, HHCTRLLib.IHHCtrl, and one click event type. Each wrapper follows the
 * same AxHost lifecycle: AttachInterfaces casts the live COM object to IHHCtrl and stores it in
 * ocx, CreateSink then connects a multicaster to the _HHCtrlEvents connection point through ocx,
 * and DetachSink disconnects it. Every public property and method checks ocx first and throws
 * InvalidActiveXStateException while the COM object is absent; otherwise it forwards the call
 * unchanged. Click notifications reach ClickEvent subscribers through the internal
 * RaiseOnClickEvent method, carrying a _HHCtrlEvents_ClickEvent that holds a single string.
 */
#pragma warning disable 1591

namespace AxHHCTRLLib {
    using System;
    using System.Runtime.InteropServices;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Drawing;
    
    
    /// <summary>
    /// AxHost subclass for one class id. The ClsidAttribute and the base constructor argument carry
    /// the same id, so the designer and the runtime refer to the same COM class.
    /// </summary>
    [DesignTimeVisibleAttribute(true)]
    [AxHost.ClsidAttribute("{52a2aaae-085d-4187-97ea-8c30db990436}")]
    public class AxHHCtrl : AxHost {
        
        /// <summary>
        /// Typed COM interface to the hosted control. It stays null until AttachInterfaces
        /// succeeds, and every member below tests it before calling through.
        /// </summary>
        private HHCTRLLib.IHHCtrl ocx;
        
        /// <summary>
        /// Sink object handed to the connection point in CreateSink. The field keeps it referenced
        /// for as long as the wrapper exists.
        /// </summary>
        private AxHHCtrlEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Connection to the control's event source. It stays null if CreateSink failed, and
        /// DetachSink tolerates that by catching the resulting exception.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// AxHost creates the underlying COM object from this class id string; the constructor does
        /// no other setup.
        /// </summary>
        public AxHHCtrl() : 
                base("52a2aaae-085d-4187-97ea-8c30db990436") {
        }
        /// <summary>
        /// Dispatch id 1 on the COM side. Hidden designer serialization means the designer writes
        /// no assignment for Image, so any value must be set in code once the control is live.
        /// </summary>
        [DispIdAttribute(1)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Image {
            get {
                // Before the COM object exists, a get fails with InvalidActiveXStateException,
                // naming the property and the get kind, instead of a NullReferenceException.
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Image;
            }
            set {
                // The set path has the same guard, reported with the PropertySet kind.
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Image = value;
            }
        }


        /// <summary>
        /// Backing delegate for ClickEvent; null means there are no subscribers.
        /// </summary>
        private _HHCtrlEvents_ClickEventHandler eventClick;
        
        public event _HHCtrlEvents_ClickEventHandler ClickEvent {
            // Synchronized locks on this instance, so concurrent add and remove calls cannot
            // overwrite each other's update to eventClick.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                // Combine with a null eventClick returns the new handler alone, so the first
                // subscription needs no special case.
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Combine(eventClick, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                // Removing a handler that was never added leaves the list unchanged; removing the
                // last one sets eventClick back to null.
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Remove(eventClick, value)));
            }
        }
        
        /// <summary>
        /// Text, font, both margins and both colors go to the control without any checking here;
        /// only the ocx guard runs first.
        /// </summary>
        public virtual void TextPopup(string pszText, string pszFont, int horzMargins, int vertMargins, uint clrForeground, uint clrBackground) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TextPopup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TextPopup(pszText, pszFont, horzMargins, vertMargins, clrForeground, clrBackground);
        }
        
        /// <summary>
        /// Both arguments are forwarded unchanged to the COM method of the same name.
        /// </summary>
        public virtual void TCard(uint wParam, int lParam) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TCard", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TCard(wParam, lParam);
        }
        
        /// <summary>
        /// The URL string is passed through as given, null included.
        /// </summary>
        public virtual void syncURL(string pszUrl) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("syncURL", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.syncURL(pszUrl);
        }
        
        public virtual void Print() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Print();
        }
        
        public virtual void HHClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("HHClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.HHClick();
        }
        
        /// <summary>
        /// Forwards to the COM method Click. The wrapper's different name keeps it apart from the
        /// Click event that Control already declares.
        /// </summary>
        public virtual void CtlClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CtlClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Click();
        }
        
        /// <summary>
        /// Depends on ocx from AttachInterfaces, because the connection point is located through
        /// it. Any failure is swallowed, which leaves cookie unset and the control running without
        /// click events.
        /// </summary>
        protected override void CreateSink() {
            // Create the Event Binding
            try {
                eventMulticaster = new AxHHCtrlEventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(HHCTRLLib._HHCtrlEvents));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// If cookie is null, Disconnect throws a NullReferenceException that the empty catch
        /// absorbs, so detaching after a failed CreateSink causes no error.
        /// </summary>
        protected override void DetachSink() {
            try {
                cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// If the COM object does not support IHHCtrl, the cast throws and is swallowed, leaving
        /// ocx null. Later calls then fail with InvalidActiveXStateException rather than failing
        /// here.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                ocx = ((HHCTRLLib.IHHCtrl)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Internal entry point for delivering a click to ClickEvent subscribers, and a no-op when
        /// there are none. Handlers run synchronously on the calling thread in the order they were
        /// added.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, _HHCtrlEvents_ClickEvent e) {
            if ((this.eventClick != null)) {
                this.eventClick(sender, e);
            }
        }
    }
    
    /// <summary>
    /// Event data for ClickEvent. The single public field is stored exactly as passed, null
    /// included, and callers may change it.
    /// </summary>
    public class _HHCtrlEvents_ClickEvent {
        
        public string paramString;
        
        public _HHCtrlEvents_ClickEvent(string paramString) {
            this.paramString = paramString;
        }
    }


    /// <summary>
    /// Same wrapper as AxHHCtrl under a different class id and with its own multicaster type. Each
    /// member below behaves exactly like the matching member there.
    /// </summary>
    [DesignTimeVisibleAttribute(true)]
    [AxHost.ClsidAttribute("{41b23c28-488e-4e5c-ace2-bb0bbabe99e8}")]
    public class AxOldHHCtrl2 : AxHost {
        
        /// <summary>
        /// As in AxHHCtrl, this is null until AttachInterfaces succeeds.
        /// </summary>
        private HHCTRLLib.IHHCtrl ocx;
        
        private AxOldHHCtrl2EventMulticaster eventMulticaster;
        
        private AxHost.ConnectionPointCookie cookie;
        
        public AxOldHHCtrl2() : 
                base("41b23c28-488e-4e5c-ace2-bb0bbabe99e8") {
        }
        
        [DispIdAttribute(1)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Image {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Image;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Image = value;
            }
        }


        /// <summary>
        /// Null until the first ClickEvent subscription and again after the last removal.
        /// </summary>
        private _HHCtrlEvents_ClickEventHandler eventClick;
        
        public event _HHCtrlEvents_ClickEventHandler ClickEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Combine(eventClick, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Remove(eventClick, value)));
            }
        }
        
        public virtual void TextPopup(string pszText, string pszFont, int horzMargins, int vertMargins, uint clrForeground, uint clrBackground) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TextPopup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TextPopup(pszText, pszFont, horzMargins, vertMargins, clrForeground, clrBackground);
        }
        
        public virtual void TCard(uint wParam, int lParam) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TCard", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TCard(wParam, lParam);
        }
        
        public virtual void syncURL(string pszUrl) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("syncURL", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.syncURL(pszUrl);
        }
        
        public virtual void Print() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Print();
        }
        
        public virtual void HHClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("HHClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.HHClick();
        }
        
        /// <summary>
        /// Forwards to the COM Click method, named apart from Control's Click event.
        /// </summary>
        public virtual void CtlClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CtlClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Click();
        }
        
        /// <summary>
        /// Same binding steps as AxHHCtrl.CreateSink, with AxOldHHCtrl2EventMulticaster as the
        /// sink; failures leave cookie null.
        /// </summary>
        protected override void CreateSink() {
            // Create the Event Binding
            try {
                eventMulticaster = new AxOldHHCtrl2EventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(HHCTRLLib._HHCtrlEvents));
            }
            catch (System.Exception ) {
            }
        }
        
        protected override void DetachSink() {
            try {
                cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// A failed cast leaves ocx null, so every forwarding member then throws
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                ocx = ((HHCTRLLib.IHHCtrl)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Invokes the subscribers in order of subscription; with none, nothing happens.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, _HHCtrlEvents_ClickEvent e) {
            if ((this.eventClick != null)) {
                this.eventClick(sender, e);
            }
        }
    }
    

    /// <summary>
    /// Third wrapper of the same interface under another class id. Its members mirror AxHHCtrl one
    /// for one.
    /// </summary>
    [DesignTimeVisibleAttribute(true)]
    [AxHost.ClsidAttribute("{adb880a6-d8ff-11cf-9377-00aa003b7a11}")]
    public class AxOldHHCtrl1 : AxHost {
        
        /// <summary>
        /// Null until AttachInterfaces succeeds; every member checks it first.
        /// </summary>
        private HHCTRLLib.IHHCtrl ocx;
        
        private AxOldHHCtrl1EventMulticaster eventMulticaster;
        
        private AxHost.ConnectionPointCookie cookie;
        
        public AxOldHHCtrl1() : 
                base("adb880a6-d8ff-11cf-9377-00aa003b7a11") {
        }
        
        [DispIdAttribute(1)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Image {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Image;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Image", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Image = value;
            }
        }


        private _HHCtrlEvents_ClickEventHandler eventClick;
        
        /// <summary>
        /// Add and remove lock on this instance, as in the other wrappers.
        /// </summary>
        public event _HHCtrlEvents_ClickEventHandler ClickEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Combine(eventClick, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                eventClick = ((_HHCtrlEvents_ClickEventHandler)(System.Delegate.Remove(eventClick, value)));
            }
        }
        
        public virtual void TextPopup(string pszText, string pszFont, int horzMargins, int vertMargins, uint clrForeground, uint clrBackground) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TextPopup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TextPopup(pszText, pszFont, horzMargins, vertMargins, clrForeground, clrBackground);
        }
        
        public virtual void TCard(uint wParam, int lParam) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TCard", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TCard(wParam, lParam);
        }
        
        public virtual void syncURL(string pszUrl) {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("syncURL", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.syncURL(pszUrl);
        }
        
        public virtual void Print() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Print", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Print();
        }
        
        public virtual void HHClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("HHClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.HHClick();
        }
        
        /// <summary>
        /// Forwards to the COM Click method, named apart from Control's Click event.
        /// </summary>
        public virtual void CtlClick() {
            if ((ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CtlClick", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Click();
        }
        
        /// <summary>
        /// Same binding steps, with AxOldHHCtrl1EventMulticaster as the sink; failures are
        /// swallowed.
        /// </summary>
        protected override void CreateSink() {
            // Create the Event Binding
            try {
                eventMulticaster = new AxOldHHCtrl1EventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(HHCTRLLib._HHCtrlEvents));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Tolerates a null cookie through the empty catch.
        /// </summary>
        protected override void DetachSink() {
            try {
                cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// A failed cast leaves ocx null and the control unusable through this wrapper.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                ocx = ((HHCTRLLib.IHHCtrl)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Does nothing without subscribers; otherwise it calls each handler in order of
        /// subscription.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, _HHCtrlEvents_ClickEvent e) {
            if ((this.eventClick != null)) {
                this.eventClick(sender, e);
            }
        }
    }

    /// <summary>
    /// Handler signature shared by all three wrappers' ClickEvent, so one method can subscribe to
    /// any of them.
    /// </summary>
    public delegate void _HHCtrlEvents_ClickEventHandler(object sender, _HHCtrlEvents_ClickEvent e);
}
