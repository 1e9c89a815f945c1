/*
 * Declares the late-bound COM contract for an audio capture ActiveX control. The control's methods
 * start, stop, pause and resume capture, list and select audio devices, input pins and WMV
 * profiles, and configure a waveform window. A separate dispatch event interface and a matching
 * delegate carry sample buffers from the control back to managed code.
 */
namespace AUDIOCAPTURELib {
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// Because this is an IDispatch interface, calls go through IDispatch::Invoke by DispId rather
  /// than by vtable slot, so each DispId must match the control's type library; changing one routes
  /// the call to another member.
  /// </summary>
  [ComImportAttribute()]
  [GuidAttribute("A311D14D-9EE5-4132-885B-BA6BAD10C476")]
  [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
  [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
  public interface _DAudioCapture {
    
    [DispIdAttribute(22)]
    void Stop();
    
    [DispIdAttribute(23)]
    bool Start();
    
    [DispIdAttribute(24)]
    void Pause();
    
    [DispIdAttribute(25)]
    void Resume();
    
    /// <summary>
    /// The BSTR return is converted to a managed string by the interop marshaller.
    /// </summary>
    [DispIdAttribute(26)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetInputPinList();
    
    [DispIdAttribute(27)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetDeviceList();
    
    [DispIdAttribute(28)]
    short FindInputPin([MarshalAs(UnmanagedType.BStr)] string strInputPinName);
    
    [DispIdAttribute(29)]
    short FindAudioDevice([MarshalAs(UnmanagedType.BStr)] string strDeviceName);
    
    [DispIdAttribute(30)]
    short FindWMVProfile([MarshalAs(UnmanagedType.BStr)] string strProfile);
    
    [DispIdAttribute(31)]
    bool RefreshAudioInputPin(short iAudioDeviceIndex);
    
    [DispIdAttribute(32)]
    void SetWaveWndCaption([MarshalAs(UnmanagedType.BStr)] string strCaption);
    
    [DispIdAttribute(33)]
    void SetWaveWndPos(int iLeft, int iTop, int iWidth, int iHeight);
    
    [DispIdAttribute(34)]
    void SetWaveWndStyle(short iStyle);
    
    [DispIdAttribute(35)]
    void SetWaveWndDivisor(short iIndex);
    
    [DispIdAttribute(36)]
    void SetWaveWndOffset(short iChannel, short iOffsetValue);
    
    /// <summary>
    /// The stdole.OLE_COLOR alias maps the colour to a 32-bit unsigned value.
    /// </summary>
    [DispIdAttribute(37)]
    void SetWaveWndColor(short iChannel, [ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrWave);
    
    [DispIdAttribute(38)]
    void SetWaveWndBgColor([ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrBgColor);
    
    [DispIdAttribute(39)]
    void SetWaveWndOwner(int nOwnerWnd);
    
    [DispIdAttribute(40)]
    void SetWaveWndPopUp(bool bValue);
    
    [DispIdAttribute(41)]
    int GetContainerWndHandle();
    
    [DispIdAttribute(42)]
    short GetAudioDeviceCount();
    
    [DispIdAttribute(43)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetAudioDeviceName(short iIndex);
    
    [DispIdAttribute(44)]
    short GetAudioInputPinCount();
    
    [DispIdAttribute(45)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetAudioInputPinName(short iIndex);
    
    [DispIdAttribute(46)]
    short GetWMVProfileCount();
    
    [DispIdAttribute(47)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetWMVProfileName(short iIndex);
    
    /// <summary>
    /// -552 is the standard DISPID_ABOUTBOX dispatch id used by ActiveX controls.
    /// </summary>
    [DispIdAttribute(-552)]
    void AboutBox();
  }
  
  [ComImportAttribute()]
  [GuidAttribute("833256F1-7EB6-4FF2-A3F2-4A7313F622AA")]
  [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
  [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable)]
  public interface _DAudioCaptureEvents {
    
    /// <summary>
    /// UnmanagedType.Struct marshals the argument as a VARIANT passed by reference, so the handler
    /// receives it as an object.
    /// </summary>
    [DispIdAttribute(1)]
    void SampleBuffer([MarshalAs(UnmanagedType.Struct)] ref object pBuffer);
  }
  
  /// <summary>
  /// The delegate's signature mirrors SampleBuffer, so it can be used to handle that event.
  /// </summary>
  [ComVisibleAttribute(false)]
  public delegate void _DAudioCaptureEvents_SampleBufferEventHandler([MarshalAs(UnmanagedType.Struct)] ref object pBuffer);
}
