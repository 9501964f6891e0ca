/*
 * Wraps a COM/ActiveX document viewer control for .NET. A creatable control class and its dispatch
 * interface let callers open a file and show an about box. An event provider and a sink helper
 * connect .NET handlers to the control's outgoing event interface. The event provider stores the
 * control object as a connection-point container, and Init then looks up the connection point for
 * the event interface and prepares a list for sink helpers. Each sink helper keeps the cookie for
 * its connection.
 */
namespace FOXITREADEROCXLib {

    #pragma warning disable 114

    [global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.TypeLibType((short) (global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden))]
    public sealed class _DFoxitReaderOCXEvents_SinkHelper : _DFoxitReaderOCXEvents {

        /// <summary>
        /// Holds the cookie that IConnectionPoint.Advise returns and that Unadvise needs to end the
        /// connection; the constructor sets it to zero.
        /// </summary>
        public int m_dwCookie;

        internal _DFoxitReaderOCXEvents_SinkHelper() {
            this.m_dwCookie = 0;
        }

    }

    #pragma warning restore 114

}

namespace FOXITREADEROCXLib {

    #pragma warning disable 108, 114

    internal sealed partial class _DFoxitReaderOCXEvents_EventProvider : _DFoxitReaderOCXEvents_Event, System.IDisposable {

        /// <summary>
        /// Must run before the connection point or the helper list is used, because the constructor
        /// only stores the container and both fields stay null until this runs.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pVal = null;
            System.Guid g = new System.Guid(new byte[] { 0xcf, 0x81, 0x72, 0x6e, 0xf2, 0xdf, 0x59, 0x4d, 0xa9, 0xcf, 0xc1, 0x48, 0x99, 0xed, 0xe9, 0xc9 });
            // Asks the control for the connection point of the event interface identified by g;
            // the result replaces any earlier one.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out pVal);
            this.m_ConnectionPoint = pVal;
            this.m_aEventSinkHelpers = new global::System.Collections.ArrayList();
        }

        public _DFoxitReaderOCXEvents_EventProvider(object pContainer) {
            // The cast throws InvalidCastException if the object does not support
            // IConnectionPointContainer.
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) pContainer;
        }

        public void Dispose() {
            // Runs the cleanup at once, then tells the garbage collector to skip the finalizer so
            // the cleanup does not run a second time.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }

        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds the sink helpers in an untyped list, created fresh on each call to Init.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    #pragma warning restore 108, 114

}

namespace FOXITREADEROCXLib {

    #pragma warning disable 108, 114

    /// <summary>
    /// ComImport with this class GUID makes new create the COM object. The source-interface string
    /// lists event interfaces separated by nulls and ended by a double null.
    /// </summary>
    [global::System.Runtime.InteropServices.Guid("05563215-225C-45EB-BB34-AFA47217B1DE")]
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.ComSourceInterfaces("FOXITREADEROCXLib._DFoxitReaderOCXEvents\0\0")]
    [global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.TypeLibType((short) (global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | global::System.Runtime.InteropServices.TypeLibTypeFlags.FControl))]
    public class FoxitReaderOCXClass : _DFoxitReaderOCX, FoxitReaderOCX, _DFoxitReaderOCXEvents_Event {

        /// <summary>
        /// InternalCall leaves the body to the runtime, which forwards the call to the COM object
        /// through dispatch ID 1 and marshals the path as a BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        public virtual extern bool OpenFile([global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilePath);

        /// <summary>
        /// -552 is the standard dispatch ID for an ActiveX control's about box.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(-552)]
        public virtual extern void AboutBox();
    }

    #pragma warning restore 108, 114

}

namespace FOXITREADEROCXLib {

    #pragma warning disable 108, 114

    /// <summary>
    /// InterfaceIsIDispatch sends every call through IDispatch::Invoke by DispId, so these IDs, not
    /// the order of the members, must match the control.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibType((short) (global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden))]
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.Guid("42628B60-2075-4D91-8B48-F9B4A3F7EC96")]
    [global::System.Runtime.InteropServices.InterfaceType(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DFoxitReaderOCX {

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        bool OpenFile([global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilePath);

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(-552)]
        void AboutBox();
    }

    #pragma warning restore 108, 114

}
