/*
 * Hosts an ActiveX control inside Windows Forms by deriving from AxHost, and exposes the control's
 * OpenFile and AboutBox calls as .NET methods. AxHost calls AttachInterfaces to cast the
 * underlying control into the typed ocx reference. Each public method checks that reference first
 * and throws InvalidActiveXStateException while it is null. CreateSink connects an event
 * multicaster to the control's event connection point, and DetachSink disconnects it; both swallow
 * any exception.
 */
namespace AxFOXITREADEROCXLib {
    
    
    [System.Windows.Forms.AxHost.ClsidAttribute("{05563215-225c-45eb-bb34-afa47217b1de}")]
    [System.ComponentModel.DesignTimeVisible(true)]
    public class AxFoxitReaderOCX : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Stays null until AttachInterfaces succeeds; if the cast fails, the catch leaves it null,
        /// so later calls throw rather than reach the control.
        /// </summary>
        private FOXITREADEROCXLib._DFoxitReaderOCX ocx;
        
        private AxFoxitReaderOCXEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Holds the connection made in CreateSink so that DetachSink can disconnect that same
        /// sink.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        public AxFoxitReaderOCX() : 
                base("05563215-225c-45eb-bb34-afa47217b1de") {
            // Registers AboutBox so AxHost's about-box request opens the control's own dialog.
            this.SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(this.AboutBox));
        }
        
        /// <summary>
        ///Open PDF file in Foxit PDF Reader control. 
        ///strFilePath: the path of PDF file to be opened.
        ///</summary>
        public virtual bool OpenFile(string strFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OpenFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OpenFile(strFilePath);
        }
        
        /// <summary>
        ///See About Box.
        ///</summary>
        public virtual void AboutBox() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        protected override void CreateSink() {
            // Create the event multicaster object
            try {
                this.eventMulticaster = new AxFoxitReaderOCXEventMulticaster(this);
                // Subscribes the multicaster to the control's event interface through its
                // connection point.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(FOXITREADEROCXLib._DFoxitReaderOCXEvents));
        
            }
            catch (System.Exception ) {
            }
        }
        
        protected override void DetachSink() {
            // Disconnect the event multicaster object
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        protected override void AttachInterfaces() {
            // Get the typed references to the ActiveX interfaces
            try {
                this.ocx = ((FOXITREADEROCXLib._DFoxitReaderOCX)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
    }
}
