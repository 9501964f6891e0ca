namespace AxFOXITREADEROCXLib {
    /// <summary>
    ///Dispatch interface to capture the events fired from the ActiveX control.
    ///</summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxFoxitReaderOCXEventMulticaster : FOXITREADEROCXLib._DFoxitReaderOCXEvents {
        
        /// <summary>
        /// The owning control, kept so that event handlers can raise events on it.
        /// </summary>
        private AxFoxitReaderOCX parent;
        
        /// <summary>
        /// Created once per CreateSink call and bound to the control that owns it.
        /// </summary>
        public AxFoxitReaderOCXEventMulticaster(AxFoxitReaderOCX parent) {
            this.parent = parent;
        }
    }
}
