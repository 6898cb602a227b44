/*
 * Wraps a COM ActiveX control so a Windows Forms form can host it, using the AxHost base class.
 * AxHost calls AttachInterfaces to fetch the control's interface into ocx. It calls CreateSink and
 * DetachSink to connect and release an event sink through a connection point. Each public member
 * first checks ocx and throws InvalidActiveXStateException if it is still null. Otherwise the
 * member forwards straight to the control, so members work only once the control has been created
 * and attached.
 */
namespace AxPrezzi
{
    using System;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    
    
    /// <summary>
    ///  Prezzi._PrezziCtrl Wrapper Class
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{0ffa2703-3a3e-4d17-be46-9f64857a9cea}")]
    public class AxPrezziCtrl : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Interface of the hosted control, set only by AttachInterfaces; it stays null until then,
        /// and every member below guards on it.
        /// </summary>
        private Prezzi._PrezziCtrl ocx;
        /// <summary>
        /// Sink object built in CreateSink with this host as its owner and handed to the connection
        /// point as the event receiver.
        /// </summary>
        private AxPrezziCtrlEventMulticaster eventMulticaster;
        /// <summary>
        /// Connection returned by the connection point; DetachSink disconnects it. If CreateSink
        /// failed it is null, and the resulting exception in DetachSink is caught there.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        /// <summary>
        /// The CLSID string here matches the ClsidAttribute on the class; AxHost uses it to create
        /// the control.
        /// </summary>
        public AxPrezziCtrl() : 
                base("0ffa2703-3a3e-4d17-be46-9f64857a9cea")
        {
        }
        
        /// <summary>
        /// ErrorMsg
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object ErrorMsg {
            // The Hidden serialization setting keeps the designer from writing this value into
            // form code, so it is only read at run time.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ErrorMsg", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ErrorMsg;
            }
        }
        
        /// <summary>
        /// MDOP
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual object MDOP {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MDOP", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MDOP;
            }
        }
        
        /// <summary>
        /// These getters are plain methods rather than properties, which is why their exceptions
        /// report MethodInvoke instead of PropertyGet.
        /// </summary>
        public virtual double get_DKAcquisto() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DKAcquisto", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DKAcquisto;
        }
        
        public virtual double get_DSCARTO() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DSCARTO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DSCARTO;
        }
        
        public virtual double get_DFISSOEURO() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DFISSOEURO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DFISSOEURO;
        }
        
        public virtual double get_DKPrezzo() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DKPrezzo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DKPrezzo;
        }
        
        public virtual double get_DKMO() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DKMO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DKMO;
        }
        
        public virtual double get_DFisso() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_DFisso", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DFisso;
        }
        
        /// <summary>
        /// The control receives result by reference and may write into it; the bool comes from the
        /// control unchanged.
        /// </summary>
        public virtual bool Calculate(ref double result) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Calculate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Calculate(ref result);
        }
        
        /// <summary>
        /// Any exception is caught and dropped, so a failed connection leaves the control without
        /// events and cookie null.
        /// </summary>
        protected override void CreateSink() {
            try {
                this.eventMulticaster = new AxPrezziCtrlEventMulticaster(this);
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(Prezzi.__PrezziCtrl));
            }
            catch (System.Exception ) {
            }
        }
        
        protected override void DetachSink() {
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// If the cast or GetOcx fails, ocx stays null, so every later member throws
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((Prezzi._PrezziCtrl)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
    }
}
