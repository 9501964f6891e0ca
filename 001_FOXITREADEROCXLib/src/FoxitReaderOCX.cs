namespace FOXITREADEROCXLib {

    #pragma warning disable 108, 114, 465

    /// <summary>
    /// The control's event interface; its IID is the one that the event provider's Init looks up.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.Guid("6E7281CF-DFF2-4D59-A9CF-C14899EDE9C9")]
    [global::System.Runtime.InteropServices.InterfaceType(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.TypeLibType((short) (global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden))]
    public interface _DFoxitReaderOCXEvents {
    }

    /// <summary>
    /// The event side of the control, served by the event provider.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisible(false)]
    [global::System.Runtime.InteropServices.ComEventInterface(typeof(_DFoxitReaderOCXEvents), typeof(_DFoxitReaderOCXEvents_EventProvider))]
    public interface _DFoxitReaderOCXEvents_Event {
    }

    /// <summary>
    /// The coclass interface: new FoxitReaderOCX() creates a FoxitReaderOCXClass.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.Guid("42628B60-2075-4D91-8B48-F9B4A3F7EC96")]
    [global::System.Runtime.InteropServices.CoClass(typeof(FoxitReaderOCXClass))]
    public interface FoxitReaderOCX : _DFoxitReaderOCX, _DFoxitReaderOCXEvents_Event {
    }

    internal sealed partial class _DFoxitReaderOCXEvents_EventProvider {

        /// <summary>
        /// Releases what Init set up: each sink helper's cookie is unadvised, then the connection
        /// point is dropped. Before Init there is nothing to release.
        /// </summary>
        public void Finalize() {
            if ((this.m_ConnectionPoint == null)) {
                return;
            }
            foreach (_DFoxitReaderOCXEvents_SinkHelper helper in this.m_aEventSinkHelpers) {
                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
            }
            this.m_aEventSinkHelpers = null;
            this.m_ConnectionPoint = null;
        }
    }

    #pragma warning restore 108, 114, 465

}
