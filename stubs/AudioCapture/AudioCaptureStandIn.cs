// Stand-in for the AudioCapture ActiveX control, a COM server that drives an audio device and is
// not to be had here. Its device is a WAV file given to it: the file's name is the device list,
// and Start reads its PCM data and fires SampleBuffer with each block through every advised sink.
// It serves the event as the runtime does for a COM object: IConnectionPointContainer and
// IConnectionPoint for _DAudioCaptureEvents, and _DAudioCaptureEvents_Event through the provider
// that the interface's ComEventInterface attribute names, created with this object as container.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Text;

namespace AUDIOCAPTURELib.StandIn {
    public sealed class AudioCaptureStandIn : AudioCapture, _DAudioCaptureEvents_Event, IConnectionPointContainer, IConnectionPoint
    {
        /// <summary>Bytes of PCM data in one SampleBuffer block.</summary>
        public const int BlockSize = 4096;

        private readonly string device;
        private readonly _DAudioCaptureEvents_Event events;
        private readonly SortedDictionary<int, _DAudioCaptureEvents> sinks = new SortedDictionary<int, _DAudioCaptureEvents>();
        private int lastCookie;
        private byte[] samples;
        private int position;
        private bool running;
        private bool paused;

        public AudioCaptureStandIn(string waveFile) {
            device = waveFile;
            Type provider = typeof(_DAudioCaptureEvents_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider;
            events = (_DAudioCaptureEvents_Event)Activator.CreateInstance(provider, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new object[] { this }, null);
        }

        public string WaveWndCaption { get; private set; }
        public int[] WaveWndPos { get; private set; }
        public short WaveWndStyle { get; private set; }
        public short WaveWndDivisor { get; private set; }
        public Dictionary<short, short> WaveWndOffsets { get; } = new Dictionary<short, short>();
        public Dictionary<short, uint> WaveWndColors { get; } = new Dictionary<short, uint>();
        public uint WaveWndBgColor { get; private set; }
        public int WaveWndOwner { get; private set; }
        public bool WaveWndPopUp { get; private set; }

        public event _DAudioCaptureEvents_SampleBufferEventHandler SampleBuffer {
            add { events.SampleBuffer += value; }
            remove { events.SampleBuffer -= value; }
        }

        /// <summary>Reads the device's PCM data and delivers it block by block.</summary>
        public bool Start() {
            samples = ReadPcm(device);
            position = 0;
            running = samples != null;
            paused = false;
            Deliver();
            return samples != null;
        }

        public void Stop() { running = false; }

        public void Pause() { paused = true; }

        public void Resume() {
            paused = false;
            Deliver();
        }

        // Fires the blocks left while capture runs: a handler's Stop or Pause takes effect at once.
        private void Deliver() {
            while (running && !paused && position < samples.Length) {
                int length = Math.Min(BlockSize, samples.Length - position);
                byte[] block = new byte[length];
                Array.Copy(samples, position, block, 0, length);
                position += length;
                foreach (_DAudioCaptureEvents sink in sinks.Values.ToArray()) {
                    object buffer = block;
                    sink.SampleBuffer(ref buffer);
                }
            }
        }

        // The data chunk of a PCM WAV file, or null when the file is not one.
        private static byte[] ReadPcm(string file) {
            using (BinaryReader reader = new BinaryReader(File.OpenRead(file))) {
                if (Encoding.ASCII.GetString(reader.ReadBytes(4)) != "RIFF") return null;
                reader.ReadInt32();
                if (Encoding.ASCII.GetString(reader.ReadBytes(4)) != "WAVE") return null;
                bool pcm = false;
                while (reader.BaseStream.Position + 8 <= reader.BaseStream.Length) {
                    string chunk = Encoding.ASCII.GetString(reader.ReadBytes(4));
                    int size = reader.ReadInt32();
                    byte[] body = reader.ReadBytes(size + (size & 1));
                    if (chunk == "fmt ") pcm = BitConverter.ToInt16(body, 0) == 1;
                    if (chunk == "data") return pcm ? body.Take(size).ToArray() : null;
                }
                return null;
            }
        }

        public string GetDeviceList() { return Path.GetFileName(device); }
        public short GetAudioDeviceCount() { return 1; }
        public string GetAudioDeviceName(short iIndex) { return iIndex == 0 ? GetDeviceList() : ""; }
        public short FindAudioDevice(string strDeviceName) { return (short)(strDeviceName == GetDeviceList() ? 0 : -1); }

        // A file has no input pins to choose among, and no WMV profiles.
        public bool RefreshAudioInputPin(short iAudioDeviceIndex) { return iAudioDeviceIndex == 0; }
        public string GetInputPinList() { return ""; }
        public short GetAudioInputPinCount() { return 0; }
        public string GetAudioInputPinName(short iIndex) { return ""; }
        public short FindInputPin(string strInputPinName) { return -1; }
        public short GetWMVProfileCount() { return 0; }
        public string GetWMVProfileName(short iIndex) { return ""; }
        public short FindWMVProfile(string strProfile) { return -1; }

        public void SetWaveWndCaption(string strCaption) { WaveWndCaption = strCaption; }
        public void SetWaveWndPos(int iLeft, int iTop, int iWidth, int iHeight) { WaveWndPos = new[] { iLeft, iTop, iWidth, iHeight }; }
        public void SetWaveWndStyle(short iStyle) { WaveWndStyle = iStyle; }
        public void SetWaveWndDivisor(short iIndex) { WaveWndDivisor = iIndex; }
        public void SetWaveWndOffset(short iChannel, short iOffsetValue) { WaveWndOffsets[iChannel] = iOffsetValue; }
        public void SetWaveWndColor(short iChannel, uint clrWave) { WaveWndColors[iChannel] = clrWave; }
        public void SetWaveWndBgColor(uint clrBgColor) { WaveWndBgColor = clrBgColor; }
        public void SetWaveWndOwner(int nOwnerWnd) { WaveWndOwner = nOwnerWnd; }
        public void SetWaveWndPopUp(bool bValue) { WaveWndPopUp = bValue; }

        // The stand-in draws no window and has no About box.
        public int GetContainerWndHandle() { return 0; }
        public void AboutBox() { }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) {
            ppCP = riid == typeof(_DAudioCaptureEvents).GUID ? this : null;
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }

        public void GetConnectionInterface(out Guid pIID) { pIID = typeof(_DAudioCaptureEvents).GUID; }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = this; }

        public void Advise(object pUnkSink, out int pdwCookie) {
            pdwCookie = ++lastCookie;
            sinks.Add(pdwCookie, (_DAudioCaptureEvents)pUnkSink);
        }

        public void Unadvise(int dwCookie) { sinks.Remove(dwCookie); }

        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }
    }
}
