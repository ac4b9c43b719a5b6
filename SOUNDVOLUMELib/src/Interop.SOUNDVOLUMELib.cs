/*
 * Declares the managed COM interop surface for a sound-volume ActiveX control, so .NET code can
 * create it and call it through IDispatch. SoundVolumeClass is the creatable coclass;
 * _DSoundVolume lists its methods by dispatch ID, and SoundVolume joins that interface with the
 * event interface. The event side works in a fixed order. _DSoundVolumeEvents_EventProvider wraps
 * the control's IConnectionPointContainer, Init looks up the connection point for
 * _DSoundVolumeEvents, and Finalize unadvises each _DSoundVolumeEvents_SinkHelper cookie and
 * releases that point. Since _DSoundVolumeEvents declares no members, no callback method exists
 * for the control to invoke.
 */
namespace SOUNDVOLUMELib {
    /// <summary>
    /// A sink object registered with the control's connection point. It implements the empty
    /// _DSoundVolumeEvents, so it carries no handlers. With ClassInterfaceType.None, COM reaches it
    /// only through that interface, and the hidden flag keeps it out of type-library browsers.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _DSoundVolumeEvents_SinkHelper : _DSoundVolumeEvents {
        /// <summary>
        /// The connection cookie for this sink. Finalize passes it to IConnectionPoint.Unadvise, so
        /// it must hold the value the connection point issued for this sink when it was advised.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// The constructor is internal, so only code in this assembly creates sink helpers. Each
        /// starts with a cookie of 0.
        /// </summary>
        internal _DSoundVolumeEvents_SinkHelper() {
            m_dwCookie = 0;
        }
    }
    internal sealed partial class _DSoundVolumeEvents_EventProvider : _DSoundVolumeEvents_Event, System.IDisposable {
        /// <summary>
        /// The control object, viewed as a connection point container. The constructor sets it, and
        /// Init queries it.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// The sink helpers whose cookies Finalize unadvises. Init creates the list, so it stays
        /// null until Init has run.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// The connection point for _DSoundVolumeEvents. It is null until Init succeeds, and
        /// Finalize uses that null as its "nothing to release" test.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Looks up the event connection point and readies the sink list. The container must
        /// already be set by the constructor, or the call through m_ConnectionPointContainer throws
        /// NullReferenceException.
        /// </summary>
        private void Init() {
            // A local out target, so the field is only assigned once FindConnectionPoint has
            // returned normally.
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pOut = null;
            // The interface ID of the event source. If the container exposes no connection point
            // for this ID, FindConnectionPoint throws a COMException rather than returning null.
            System.Guid eventsIid = typeof(_DSoundVolumeEvents).GUID;
            // The GUID is passed by ref because the COM signature takes a pointer to the IID. If
            // this call throws, neither field below is assigned, m_ConnectionPoint stays null, and
            // a later Finalize returns early.
            m_ConnectionPointContainer.FindConnectionPoint(ref eventsIid, out pOut);
            // Store the point before creating the list. Finalize tests only m_ConnectionPoint, so
            // it relies on the list existing whenever the point is non-null. Both are set together
            // here.
            m_ConnectionPoint = pOut;
            // The list is created fresh on each Init, so any sink helpers recorded before are
            // dropped from it.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Keeps the control object for Init. The explicit cast throws InvalidCastException if the
        /// object does not implement IConnectionPointContainer. No connection point is looked up
        /// here; that waits for Init.
        /// </summary>
        public _DSoundVolumeEvents_EventProvider(object pContainer) {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)pContainer;
        }
        /// <summary>
        /// Releases the event connection through Finalize, then tells the garbage collector not to
        /// finalize this object. Calling it on a provider whose Init never ran is harmless, because
        /// Finalize returns at its null check.
        /// </summary>
        public void Dispose() {
            Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    /// <summary>
    /// The creatable control class. The ComImport GUID is the class ID used to create it, and
    /// FControl marks it as an ActiveX control. ComSourceInterfaces names its event interface as a
    /// null-terminated list ended by a second null. ClassInterfaceType.None means callers reach it
    /// only through the interfaces it implements.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("1DFB7A7C-BDA6-472A-891F-5D3F47E569F7"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl), System.Runtime.InteropServices.ComSourceInterfaces("SOUNDVOLUMELib._DSoundVolumeEvents\0\0")]
    public class SoundVolumeClass : _DSoundVolume, SoundVolume, _DSoundVolumeEvents_Event {
        /// <summary>
        /// Each extern InternalCall method has no managed body: the runtime forwards the call to
        /// the underlying COM object. These DispIds must equal those on _DSoundVolume, because
        /// calls travel by dispatch ID, not by name or declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(10), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordLineInMax();
        [System.Runtime.InteropServices.DispId(11), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordLineInMin();
        /// <summary>
        /// The int is passed to the control as is. Nothing here clamps it to the values reported by
        /// RecordLineInMin and RecordLineInMax.
        /// </summary>
        [System.Runtime.InteropServices.DispId(12), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordLineInValue([System.Runtime.InteropServices.In] int iValue);
        /// <summary>
        /// These Select methods take no argument and return nothing, so no result of the selection
        /// reaches the caller from this signature.
        /// </summary>
        [System.Runtime.InteropServices.DispId(13), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordMicSelect();
        [System.Runtime.InteropServices.DispId(14), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordLineInSelect();
        [System.Runtime.InteropServices.DispId(15), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordCDAudioSelect();
        [System.Runtime.InteropServices.DispId(16), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordPhoneLineSelect();
        [System.Runtime.InteropServices.DispId(17), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordSynthesizerSelect();
        /// <summary>
        /// Like RecordLineInValue, the value goes to the control unchanged, with no check against
        /// RecordMicMin or RecordMicMax.
        /// </summary>
        [System.Runtime.InteropServices.DispId(18), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordMicValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(19), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordMicMax();
        [System.Runtime.InteropServices.DispId(20), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordMicMin();
        [System.Runtime.InteropServices.DispId(21), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordCDAudioMax();
        [System.Runtime.InteropServices.DispId(22), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordCDAudioMin();
        [System.Runtime.InteropServices.DispId(23), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordCDAudioValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(24), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordPhoneLineMax();
        [System.Runtime.InteropServices.DispId(25), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordPhoneLineMin();
        [System.Runtime.InteropServices.DispId(26), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordPhoneLineValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(27), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordSynthesizerMax();
        [System.Runtime.InteropServices.DispId(28), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RecordSynthesizerMin();
        /// <summary>
        /// Unlike the other Value setters, which take int, this one takes a 16-bit short. Widening
        /// it would change the marshalled argument type the control receives.
        /// </summary>
        [System.Runtime.InteropServices.DispId(29), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RecordSynthesizerValue([System.Runtime.InteropServices.In] short iValue);
        /// <summary>
        /// A bool in a COM interop signature is marshalled as VARIANT_BOOL by default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(30), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool IsVistaWindows7();
        /// <summary>
        /// The count comes back as a 16-bit short, the same width as the index that
        /// W7GetMicrophonesName takes.
        /// </summary>
        [System.Runtime.InteropServices.DispId(31), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern short W7GetMicrophonesCount();
        /// <summary>
        /// The control returns the name as a BSTR, which the marshaller turns into a managed string
        /// and frees.
        /// </summary>
        [System.Runtime.InteropServices.DispId(32), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string W7GetMicrophonesName([System.Runtime.InteropServices.In] short iIndex);
        [System.Runtime.InteropServices.DispId(33), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern short W7GetSpeakersCount();
        [System.Runtime.InteropServices.DispId(34), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string W7GetSpeakersName([System.Runtime.InteropServices.In] short iIndex);
        /// <summary>
        /// The device name goes to the control as a BSTR. The bool result is the control's own
        /// success report, and nothing in the managed code checks it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(35), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool W7SetCurrentDevice([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In] string strDeviceName);
        /// <summary>
        /// These getters return single-precision floats straight from the control. This code
        /// applies no scaling or range of its own.
        /// </summary>
        [System.Runtime.InteropServices.DispId(36), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern float W7GetDeviceVolume();
        [System.Runtime.InteropServices.DispId(37), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern float W7GetDeviceLeftBalance();
        [System.Runtime.InteropServices.DispId(38), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern float W7GetDeviceRightBalance();
        /// <summary>
        /// The float is forwarded unchanged. The bool result is the control's report, with no
        /// managed check behind it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(39), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool W7SetDeviceVolume([System.Runtime.InteropServices.In] float iVolume);
        [System.Runtime.InteropServices.DispId(40), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool W7SetDeviceLeftBalance([System.Runtime.InteropServices.In] float iBalance);
        [System.Runtime.InteropServices.DispId(41), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool W7SetDeviceRightBalance([System.Runtime.InteropServices.In] float iBalance);
        /// <summary>
        /// The negative ID is a stock dispatch ID, not one in the control's 10–41 range. It must
        /// stay -552 to reach the control's About box.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-552), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
    }
    /// <summary>
    /// The control's dispatch interface. InterfaceIsIDispatch routes every call through
    /// IDispatch::Invoke by DispId, so no vtable layout is involved. Members may be reordered here,
    /// but each DispId and parameter type must match what the control expects.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable), System.Runtime.InteropServices.Guid("0DEDA729-4DE6-48CC-98DC-547454D35A8E"), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DSoundVolume {
        /// <summary>
        /// Dispatch IDs 10 through 41 are the control's own methods. SoundVolumeClass repeats the
        /// same IDs for its externs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(10), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordLineInMax();
        [System.Runtime.InteropServices.DispId(11), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordLineInMin();
        [System.Runtime.InteropServices.DispId(12), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordLineInValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(13), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordMicSelect();
        [System.Runtime.InteropServices.DispId(14), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordLineInSelect();
        [System.Runtime.InteropServices.DispId(15), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordCDAudioSelect();
        [System.Runtime.InteropServices.DispId(16), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordPhoneLineSelect();
        [System.Runtime.InteropServices.DispId(17), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordSynthesizerSelect();
        [System.Runtime.InteropServices.DispId(18), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordMicValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(19), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordMicMax();
        [System.Runtime.InteropServices.DispId(20), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordMicMin();
        [System.Runtime.InteropServices.DispId(21), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordCDAudioMax();
        [System.Runtime.InteropServices.DispId(22), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordCDAudioMin();
        [System.Runtime.InteropServices.DispId(23), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordCDAudioValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(24), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordPhoneLineMax();
        [System.Runtime.InteropServices.DispId(25), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordPhoneLineMin();
        [System.Runtime.InteropServices.DispId(26), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordPhoneLineValue([System.Runtime.InteropServices.In] int iValue);
        [System.Runtime.InteropServices.DispId(27), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordSynthesizerMax();
        [System.Runtime.InteropServices.DispId(28), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RecordSynthesizerMin();
        /// <summary>
        /// A short, while the other Value setters here take int. The marshalled type must match the
        /// control's parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(29), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RecordSynthesizerValue([System.Runtime.InteropServices.In] short iValue);
        [System.Runtime.InteropServices.DispId(30), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsVistaWindows7();
        [System.Runtime.InteropServices.DispId(31), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short W7GetMicrophonesCount();
        /// <summary>
        /// Returns a BSTR converted to a managed string. The index is a 16-bit short, like the
        /// count from W7GetMicrophonesCount.
        /// </summary>
        [System.Runtime.InteropServices.DispId(32), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string W7GetMicrophonesName([System.Runtime.InteropServices.In] short iIndex);
        [System.Runtime.InteropServices.DispId(33), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short W7GetSpeakersCount();
        [System.Runtime.InteropServices.DispId(34), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string W7GetSpeakersName([System.Runtime.InteropServices.In] short iIndex);
        /// <summary>
        /// The name goes as a BSTR. The bool, marshalled as VARIANT_BOOL, is the control's report
        /// of whether the device was set.
        /// </summary>
        [System.Runtime.InteropServices.DispId(35), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool W7SetCurrentDevice([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In] string strDeviceName);
        [System.Runtime.InteropServices.DispId(36), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float W7GetDeviceVolume();
        [System.Runtime.InteropServices.DispId(37), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float W7GetDeviceLeftBalance();
        [System.Runtime.InteropServices.DispId(38), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float W7GetDeviceRightBalance();
        [System.Runtime.InteropServices.DispId(39), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool W7SetDeviceVolume([System.Runtime.InteropServices.In] float iVolume);
        [System.Runtime.InteropServices.DispId(40), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool W7SetDeviceLeftBalance([System.Runtime.InteropServices.In] float iBalance);
        [System.Runtime.InteropServices.DispId(41), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool W7SetDeviceRightBalance([System.Runtime.InteropServices.In] float iBalance);
        /// <summary>
        /// This uses the stock negative dispatch ID that SoundVolumeClass also uses.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-552), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AboutBox();
    }
    /// <summary>
    /// The control's event dispinterface, whose connection point
    /// _DSoundVolumeEvents_EventProvider.Init looks up. No code of the project handles an event of
    /// the control, so it declares no member.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("1ADA4E0A-955A-496D-A404-ACC85C87C9E4"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DSoundVolumeEvents {
    }
    /// <summary>
    /// The managed side of _DSoundVolumeEvents: its events are wired through
    /// _DSoundVolumeEvents_EventProvider.
    /// </summary>
    [System.Runtime.InteropServices.ComEventInterface(typeof(_DSoundVolumeEvents), typeof(_DSoundVolumeEvents_EventProvider)), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface _DSoundVolumeEvents_Event {
    }
    /// <summary>
    /// The control's coclass interface: _DSoundVolume with its events, created as SoundVolumeClass.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("0DEDA729-4DE6-48CC-98DC-547454D35A8E"), System.Runtime.InteropServices.CoClass(typeof(SoundVolumeClass))]
    public interface SoundVolume : _DSoundVolume, _DSoundVolumeEvents_Event {
    }
    internal sealed partial class _DSoundVolumeEvents_EventProvider {
        /// <summary>
        /// Unadvises every sink helper from the connection point, then releases the connection
        /// point. Before Init has run there is nothing to release.
        /// </summary>
        public void Finalize() {
            // The lock serializes calls to Finalize on the same provider, including those made
            // through Dispose.
            lock (this) {
                // A null point means Init never ran, or FindConnectionPoint threw. In that case
                // there is no sink to unadvise and no COM reference to release.
                if (m_ConnectionPoint == null) {
                    return;
                }
                // The list is non-null here because Init assigns it right after the point. Each
                // entry is cast to _DSoundVolumeEvents_SinkHelper, so an entry of another type
                // would throw InvalidCastException.
                foreach (_DSoundVolumeEvents_SinkHelper sink in m_aEventSinkHelpers) {
                    // The cookie identifies this sink's connection to the point. A cookie the
                    // point does not recognize makes Unadvise fail, which surfaces as a
                    // COMException and skips the release below.
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                // This drops the runtime callable wrapper's reference to the connection point. It
                // runs only after every sink in the list has been unadvised without error.
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
            }
        }
    }
}
