/*
 * Exposes an audio-capture COM control and its device, input-pin and WMV-profile collections to
 * .NET as interfaces and import classes, whose extern members the runtime forwards to the COM
 * objects. Events flow one way: the control calls SampleBuffer on the _DAudioCaptureEvents
 * dispatch interface, a sink helper receives the call and invokes a .NET delegate. Subscribing to
 * AudioCaptureClass.SampleBuffer goes through _DAudioCaptureEvents_EventProvider. On the first
 * subscription it finds the control's connection point, then advises one sink helper per added
 * handler and keeps each cookie so removal can unadvise it. Removing the last handler releases the
 * connection point, so the next subscription looks it up again.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.CompilerServices;
using System.Collections;

namespace AUDIOCAPTURELib {
    /// <summary>
    ///AudioCaptureEvent interface
    ///Supports IDispatch.
    ///Event interface has the following events
    ///[event]void SampleBuffer(object buffer)
    ///</summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.GuidAttribute("833256F1-7EB6-4FF2-A3F2-4A7313F622AA")]
    public interface _DAudioCaptureEvents
    {
        /// <summary>
        /// The control fires this event through IDispatch::Invoke with dispatch ID 15, so this
        /// number must stay equal to the one on _DAudioCaptureEvents_Event.SampleBuffer. The buffer
        /// arrives by reference, so a handler may replace it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        void SampleBuffer(ref object buffer);
    }
    
    /// <summary>
    /// The provider creates one instance per added delegate and hands it to the connection point as
    /// the event sink. With no class interface, COM sees only _DAudioCaptureEvents on it, and it
    /// simply forwards each SampleBuffer call to its stored delegate.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public sealed class _DAudioCaptureEvents_SinkHelper : _DAudioCaptureEvents
    {
        
        /// <summary>
        /// Set by the provider after Advise succeeds; the provider's remove compares against this
        /// field to find which helper to disconnect.
        /// </summary>
        public _DAudioCaptureEvents_SampleBufferEventHandler m_SampleBufferDelegate;
        
        /// <summary>
        /// Cookie returned by IConnectionPoint.Advise; Unadvise needs exactly this value to
        /// disconnect the helper.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Internal, so within this assembly only the provider creates helpers; both fields start
        /// empty and are filled in after Advise.
        /// </summary>
        internal _DAudioCaptureEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_SampleBufferDelegate = null;
        }
        
        /// <summary>
        /// Called by the control. The null check drops the event when no delegate is stored yet,
        /// which can happen in the short window between Advise and the provider assigning the
        /// delegate.
        /// </summary>
        public void SampleBuffer(ref object buffer) {
            if ((this.m_SampleBufferDelegate != null)) {
                this.m_SampleBufferDelegate(ref buffer);
                return;
            }
        }
    }
    
    internal sealed partial class _DAudioCaptureEvents_EventProvider : _DAudioCaptureEvents_Event, IDisposable
    {
        
        /// <summary>
        /// Supplied by the constructor and used only by Init to look up the event connection point.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Every helper that is currently advised; null until the first subscription and reset to
        /// null when the last one is removed.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means not connected; add checks it to decide whether Init must run first.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Only casts the control to IConnectionPointContainer; no COM connection is made until a
        /// handler is added. The cast throws if the object does not support connection points.
        /// </summary>
        public _DAudioCaptureEvents_EventProvider(object pointContainer) {
            this.m_ConnectionPointContainer = (IConnectionPointContainer)pointContainer;
        }
        
        /// <summary>
        /// Looks up the connection point for the event interface and starts a fresh helper list.
        /// The GUID must equal the one on _DAudioCaptureEvents, or the lookup finds no matching
        /// point and fails.
        /// </summary>
        private void Init() {
            IConnectionPoint connectionPoint = null;
            Guid eventsGuid = new Guid("833256F1-7EB6-4FF2-A3F2-4A7313F622AA");
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = connectionPoint;
            this.m_aEventSinkHelpers = new ArrayList();
        }
        
        /// <summary>
        /// Each add creates its own helper and cookie. Adding the same delegate twice therefore
        /// connects it twice and runs it twice per event, and each remove disconnects only one of
        /// the two.
        /// </summary>
        public event _DAudioCaptureEvents_SampleBufferEventHandler SampleBuffer {
            add {
                // Locking on the provider serializes lazy initialization with list changes, so two
                // threads cannot both run Init or edit the helper list at the same time.
                lock (this) {
                    if ((this.m_ConnectionPoint == null)) {
                        this.Init();
                    }
                    _DAudioCaptureEvents_SinkHelper sinkHelper = new _DAudioCaptureEvents_SinkHelper();
                    int cookie = 0;
                    // Registers the helper with the control; the cookie names this registration
                    // for Unadvise. If Advise throws, the helper is never added to the list.
                    this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                    sinkHelper.m_dwCookie = cookie;
                    sinkHelper.m_SampleBufferDelegate = value;
                    // Keeping the helper in the list is what lets remove find it later by its
                    // delegate and recover its cookie.
                    this.m_aEventSinkHelpers.Add(sinkHelper);
                }
            }
            remove {
                lock (this) {
                    // Removing from a provider that never had a handler, or whose handlers were
                    // all removed, does nothing.
                    if ((this.m_aEventSinkHelpers != null)) {
                        // count is read before removal, so it still includes the helper being
                        // removed. The break right after RemoveAt keeps the loop from indexing
                        // past the shrunk list.
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int i = 0; i < count; i++) {
                            _DAudioCaptureEvents_SinkHelper sinkHelper = (_DAudioCaptureEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Matches by delegate equality and handles only the first match, so a
                            // delegate that was added twice needs two removes to disconnect fully.
                            if ((sinkHelper.m_SampleBufferDelegate != null) && sinkHelper.m_SampleBufferDelegate.Equals(value)) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Example: with two handlers, the first remove sees count 2 and
                                // keeps the connection point. The second remove sees count 1,
                                // releases the point and clears both fields, so a later add runs
                                // Init again.
                                if ((count <= 1)) {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
        }
        
        /// <summary>
        /// Calls Finalize directly, then tells the garbage collector not to call it again for this
        /// object.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            GC.SuppressFinalize(this);
        }
    }
    
    /// <summary>
    /// ComEventInterface ties this interface to the source interface and to the provider above. The
    /// runtime therefore routes add and remove of SampleBuffer on the COM class through a
    /// _DAudioCaptureEvents_EventProvider.
    /// </summary>
    [Guid("8A19D548-35AE-4647-BC33-0FCC95A2AE20")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(_DAudioCaptureEvents), typeof(_DAudioCaptureEvents_EventProvider))]
    public interface _DAudioCaptureEvents_Event
    {
        
        /// <summary>
        /// 0x0000000F is 15, the same dispatch ID as SampleBuffer on _DAudioCaptureEvents.
        /// </summary>
        [DispId(0x0000000F)]
        event _DAudioCaptureEvents_SampleBufferEventHandler SampleBuffer;
    }
    
    /// <summary>
    /// Must keep the same signature as _DAudioCaptureEvents.SampleBuffer, because the sink helper
    /// passes its ref argument straight to this delegate.
    /// </summary>
    public delegate void _DAudioCaptureEvents_SampleBufferEventHandler(ref object buffer);
    
    /// <summary>
    /// Methods of the capture control. Being dual, the interface can be called through its vtable
    /// or late-bound through IDispatch, where each DispId selects the member.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("18A3BF96-D448-49DD-BD9A-71C5ADA0FAE0")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface _DAudioCapture {
        
        [DispId(22)]
        void Stop();
        
        [DispId(23)]
        bool Start();
        
        [DispId(24)]
        void Pause();
        
        [DispId(25)]
        void Resume();
        
        /// <summary>
        /// The return value is marshalled from a COM BSTR into a managed string.
        /// </summary>
        [DispId(26)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetInputPinList();
        
        [DispId(27)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDeviceList();
        
        /// <summary>
        /// The name crosses as a BSTR in one direction only; the result comes back as a short.
        /// </summary>
        [DispId(28)]
        short FindInputPin([In, MarshalAs(UnmanagedType.BStr)] string strInputPinName);
        
        [DispId(29)]
        short FindAudioDevice([In, MarshalAs(UnmanagedType.BStr)] string strDeviceName);
        
        [DispId(30)]
        short FindWMVProfile([In, MarshalAs(UnmanagedType.BStr)] string strProfile);
        
        /// <summary>
        /// Takes the same short index type that FindAudioDevice returns and GetAudioDeviceName
        /// accepts.
        /// </summary>
        [DispId(31)]
        bool RefreshAudioInputPin(short iAudioDeviceIndex);
        
        [DispId(32)]
        void SetWaveWndCaption([In, MarshalAs(UnmanagedType.BStr)] string strCaption);
        
        [DispId(33)]
        void SetWaveWndPos(int iLeft, int iTop, int iWidth, int iHeight);
        
        [DispId(34)]
        void SetWaveWndStyle(short iStyle);
        
        [DispId(35)]
        void SetWaveWndDivisor(short iIndex);
        
        [DispId(36)]
        void SetWaveWndOffset(short iChannel, short iOffsetValue);
        
        /// <summary>
        /// The colour travels as an OLE_COLOR packed in a uint. For a plain RGB colour, red sits in
        /// the low byte, so pure red is 0x000000FF and pure blue is 0x00FF0000.
        /// </summary>
        [DispId(37)]
        void SetWaveWndColor(short iChannel, [In, ComAliasName("stdole.OLE_COLOR")] uint clrWave);
        
        [DispId(38)]
        void SetWaveWndBgColor([In, ComAliasName("stdole.OLE_COLOR")] uint clrBgColor);
        
        /// <summary>
        /// The owner window handle crosses as an int, the same type GetContainerWndHandle returns.
        /// </summary>
        [DispId(39)]
        void SetWaveWndOwner(int nOwnerWnd);
        
        [DispId(40)]
        void SetWaveWndPopUp(bool bValue);
        
        [DispId(41)]
        int GetContainerWndHandle();
        
        /// <summary>
        /// The count and GetAudioDeviceName(short) together let a caller walk the devices by index
        /// without the collection classes below.
        /// </summary>
        [DispId(42)]
        short GetAudioDeviceCount();
        
        [DispId(43)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAudioDeviceName(short iIndex);
        
        [DispId(44)]
        short GetAudioInputPinCount();
        
        [DispId(45)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAudioInputPinName(short iIndex);
        
        /// <summary>
        /// Pairs with GetWMVProfileName(short) and FindWMVProfile in the same way the device and
        /// input-pin members pair with each other.
        /// </summary>
        [DispId(46)]
        short GetWMVProfileCount();
        
        [DispId(47)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetWMVProfileName(short iIndex);
        
        /// <summary>
        /// -552 is the standard OLE dispatch ID for an about box, so a container can invoke it
        /// without knowing this control.
        /// </summary>
        [DispId(-552)]
        void AboutBox();
    }
    
    /// <summary>
    /// CoClass lets C# code write new AudioCapture(), which the compiler turns into creating
    /// AudioCaptureClass and casting it to this interface.
    /// </summary>
    [CoClass(typeof(AudioCaptureClass))]
    [Guid("3DF17DB2-DD77-439F-B21D-ECAC2F57E5E9")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface AudioCapture : _DAudioCapture {
    }
    
    /// <summary>
    /// ComImport with no method bodies: the runtime forwards every extern member to the COM object
    /// created from this class's GUID. ComSourceInterfaces names the event interface by its full
    /// type name, and the list ends with two null characters.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("AUDIOCAPTURELib._DAudioCaptureEvents\0\0")]
    [Guid("25B6AD70-DD2A-4DCE-ACF4-8D837AB2A939")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    [ComImport()]
    public class AudioCaptureClass : _DAudioCapture, AudioCapture, _DAudioCaptureEvents_Event
    {
        
        /// <summary>
        /// Declared extern; the runtime implements add and remove through the provider named on
        /// _DAudioCaptureEvents_Event.
        /// </summary>
        public virtual extern event _DAudioCaptureEvents_SampleBufferEventHandler SampleBuffer;
        
        /// <summary>
        /// Each DispId here repeats the one on _DAudioCapture, so early-bound and late-bound calls
        /// reach the same member.
        /// </summary>
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Stop();
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Start();
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Pause();
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Resume();
        
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetInputPinList();
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDeviceList();
        
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindInputPin([In, MarshalAs(UnmanagedType.BStr)] string strInputPinName);
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindAudioDevice([In, MarshalAs(UnmanagedType.BStr)] string strDeviceName);
        
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindWMVProfile([In, MarshalAs(UnmanagedType.BStr)] string strProfile);
        
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool RefreshAudioInputPin(short iAudioDeviceIndex);
        
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndCaption([In, MarshalAs(UnmanagedType.BStr)] string strCaption);
        
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndPos(int iLeft, int iTop, int iWidth, int iHeight);
        
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndStyle(short iStyle);
        
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndDivisor(short iIndex);
        
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndOffset(short iChannel, short iOffsetValue);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndColor(short iChannel, [In, ComAliasName("stdole.OLE_COLOR")] uint clrWave);
        
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndBgColor([In, ComAliasName("stdole.OLE_COLOR")] uint clrBgColor);
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndOwner(int nOwnerWnd);
        
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWaveWndPopUp(bool bValue);
        
        [DispId(41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetContainerWndHandle();
        
        [DispId(42)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short GetAudioDeviceCount();
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAudioDeviceName(short iIndex);
        
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short GetAudioInputPinCount();
        
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAudioInputPinName(short iIndex);
        
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short GetWMVProfileCount();
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetWMVProfileName(short iIndex);
        
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
    
    /// <summary>
    /// Through CoClass, new AudioDevices() creates AudioDevicesClass. Inheriting IEnumerable lets
    /// foreach run directly on the result.
    /// </summary>
    [CoClass(typeof(AudioDevicesClass))]
    [Guid("4CAF73D2-A129-45D4-8776-391061ABEF72")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface AudioDevices : IAudioDevices, IEnumerable {
    }
    
    /// <summary>
    /// Dispatch-only interface: every call goes through IDispatch::Invoke using the dispatch IDs
    /// shown.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("83D2E15B-6E29-4DFD-A583-881DC326102B")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IAudioDevices : IEnumerable {
        
        /// <summary>
        /// Looks up a device by name and returns a short; FindDeviceName goes the other way, from a
        /// short index to a name.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short FindDevice([In, MarshalAs(UnmanagedType.BStr)] string strDeviceName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FindDeviceName(short index);
        
        /// <summary>
        /// -4 is the standard dispatch ID for a collection enumerator. The custom marshaler wraps
        /// the returned COM IEnumVARIANT as a .NET IEnumerator, which is what lets foreach work.
        /// FRestricted hides it from type browsers.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Creatable import class for the device collection; each extern member is forwarded to the COM
    /// object and mirrors IAudioDevices.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("4CAF73D2-A129-45D4-8776-391061ABEF72")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class AudioDevicesClass : IAudioDevices, AudioDevices, IEnumerable
    {
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindDevice([In, MarshalAs(UnmanagedType.BStr)] string strDeviceName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FindDeviceName(short index);
        
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Same pattern as AudioDevices: new AudioInputPins() creates AudioInputPinsClass, and
    /// IEnumerable allows foreach.
    /// </summary>
    [CoClass(typeof(AudioInputPinsClass))]
    [Guid("D2581909-B74F-4985-8D24-02AEBA20263E")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface AudioInputPins : IAudioInputPins, IEnumerable {
    }
    
    /// <summary>
    /// Dispatch-only interface for the input-pin collection, called through Invoke with the IDs
    /// below.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [Guid("95D56879-42C7-46B8-9401-E89079DE765A")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IAudioInputPins : IEnumerable
    {
        
        /// <summary>
        /// Name-to-index lookup; FindInputPinName performs the reverse lookup using the same short
        /// index.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short FindInputPin([In, MarshalAs(UnmanagedType.BStr)] string strInputPinName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FindInputPinName(short index);
        
        /// <summary>
        /// Enumerator under the standard ID -4, wrapped by the same custom marshaler as the device
        /// collection.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Creatable import class for the input-pin collection; its members mirror IAudioInputPins and
    /// are forwarded to COM.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("D2581909-B74F-4985-8D24-02AEBA20263E")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class AudioInputPinsClass : IAudioInputPins, AudioInputPins, IEnumerable
    {
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindInputPin([In, MarshalAs(UnmanagedType.BStr)] string strInputPinName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FindInputPinName(short index);
        
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Each member has an explicit value, so reordering the members does not change the numbers
    /// they carry.
    /// </summary>
    public enum AudioEnum
    {
        
        AUDIO_WAV = 0,
        
        AUDIO_WMA = 1,
        
        AUDIO_MP3 = 2,
    }
    
    /// <summary>
    /// Same pattern again: new WMVProfiles() creates WMVProfilesClass, and foreach works on it.
    /// </summary>
    [CoClass(typeof(WMVProfilesClass))]
    [Guid("26962A81-708E-4BE8-9A67-D2F835C3FF59")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface WMVProfiles : IWMVProfiles, IEnumerable {
    }
    
    /// <summary>
    /// Dispatch-only interface for the profile collection. Unlike the other collections, it offers
    /// two lookups by index, one for a description and one for a name.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    [Guid("6C909EE7-DB14-46BD-85B2-7EF8F0327509")]
    public interface IWMVProfiles : IEnumerable
    {
        
        /// <summary>
        /// Name-to-index lookup. Both FindWMVProfileDesc and FindWMVProfileName take the same short
        /// index.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short FindWMVProfile([In, MarshalAs(UnmanagedType.BStr)] string strProfile);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FindWMVProfileDesc(short index);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FindWMVProfileName(short index);
        
        /// <summary>
        /// Standard enumerator ID -4, wrapped by the same custom marshaler so foreach can walk the
        /// profiles.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Creatable import class for the profile collection; its members mirror IWMVProfiles and are
    /// forwarded to COM.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("26962A81-708E-4BE8-9A67-D2F835C3FF59")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class WMVProfilesClass : IWMVProfiles, WMVProfiles, IEnumerable
    {
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short FindWMVProfile([In, MarshalAs(UnmanagedType.BStr)] string strProfile);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FindWMVProfileDesc(short index);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FindWMVProfileName(short index);
        
        /// <summary>
        /// The same enumerator mapping as the other collections; changing the marshaler type string
        /// breaks foreach on this class.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }
}
