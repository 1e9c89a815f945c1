// Opens the audio-capture control's stand-in on a WAV file, lists its devices, and counts the
// sample blocks and bytes that a SampleBuffer handler gets between Start and Stop.
using System;
using AUDIOCAPTURELib;
using AUDIOCAPTURELib.StandIn;

static class Program
{
    static int Main(string[] args) {
        if (args.Length != 1) {
            Console.Error.WriteLine("usage: mono Example.exe file.wav");
            return 2;
        }
        AudioCapture capture = new AudioCaptureStandIn(args[0]);
        Console.WriteLine("Devices: " + capture.GetDeviceList());
        int blocks = 0;
        long bytes = 0;
        ((_DAudioCaptureEvents_Event)capture).SampleBuffer += (ref object buffer) => {
            blocks++;
            bytes += ((byte[])buffer).Length;
        };
        capture.Start();
        capture.Stop();
        Console.WriteLine("Blocks: " + blocks + ", bytes: " + bytes);
        return 0;
    }
}
