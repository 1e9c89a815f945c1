using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using AUDIOCAPTURELib;
using AUDIOCAPTURELib.StandIn;
using Xunit;

public class SampleBufferTests : IDisposable
{
    private readonly string wave = Path.GetTempFileName();
    /// <summary>
    /// Bytes follow i*7 wrapped to a byte, so a lost, repeated or reordered block changes the
    /// concatenation that the first test checks.
    /// </summary>
    private readonly byte[] data = Enumerable.Range(0, 10000).Select(i => (byte)(i * 7)).ToArray();
    private readonly AudioCapture capture;
    private readonly _DAudioCaptureEvents_Event events;

    // Collects the blocks that one handler gets.
    private sealed class Listener
    {
        public readonly List<byte[]> Blocks = new List<byte[]>();
        public void OnSampleBuffer(ref object buffer) { Blocks.Add((byte[])buffer); }
    }

    public SampleBufferTests() {
        // ReadPcm needs the format tag 1 that follows the fmt chunk size to return the data chunk;
        // without it, Start returns false and delivers nothing.
        using (BinaryWriter writer = new BinaryWriter(File.Create(wave))) {
            writer.Write("RIFF".ToCharArray());
            writer.Write(36 + data.Length);
            writer.Write("WAVEfmt ".ToCharArray());
            writer.Write(16);
            writer.Write((short)1);
            writer.Write((short)1);
            writer.Write(8000);
            writer.Write(16000);
            writer.Write((short)2);
            writer.Write((short)16);
            writer.Write("data".ToCharArray());
            writer.Write(data.Length);
            writer.Write(data);
        }
        capture = new AudioCaptureStandIn(wave);
        events = (_DAudioCaptureEvents_Event)capture;
    }

    public void Dispose() { File.Delete(wave); }

    [Fact]
    public void HandlerGetsEveryBlockThatStartReads() {
        Listener listener = new Listener();
        events.SampleBuffer += listener.OnSampleBuffer;
        Assert.True(capture.Start());
        capture.Stop();
        // The 10000 bytes split into blocks of 4096 give 4096, 4096 and 1808 bytes, hence three.
        Assert.Equal(3, listener.Blocks.Count);
        Assert.Equal(data, listener.Blocks.SelectMany(block => block));
    }

    [Fact]
    public void RemovingOneOfTwoHandlersStopsOnlyItsDelivery() {
        Listener first = new Listener(), second = new Listener();
        events.SampleBuffer += first.OnSampleBuffer;
        events.SampleBuffer += second.OnSampleBuffer;
        capture.Start();
        Assert.Equal(3, first.Blocks.Count);
        Assert.Equal(3, second.Blocks.Count);
        events.SampleBuffer -= first.OnSampleBuffer;
        // Start rereads the file from position zero, so each run delivers all three blocks again.
        capture.Start();
        Assert.Equal(3, first.Blocks.Count);
        Assert.Equal(6, second.Blocks.Count);
    }

    [Fact]
    public void HandlerAddedTwiceMustBeRemovedTwice() {
        Listener twice = new Listener(), other = new Listener();
        events.SampleBuffer += twice.OnSampleBuffer;
        events.SampleBuffer += twice.OnSampleBuffer;
        events.SampleBuffer += other.OnSampleBuffer;
        capture.Start();
        // Each registration gets its own delivery, so two registrations of three blocks give six.
        Assert.Equal(6, twice.Blocks.Count);
        events.SampleBuffer -= twice.OnSampleBuffer;
        capture.Start();
        // One removal drops one registration, so this run adds only three.
        Assert.Equal(9, twice.Blocks.Count);
        events.SampleBuffer -= twice.OnSampleBuffer;
        capture.Start();
        Assert.Equal(9, twice.Blocks.Count);
        Assert.Equal(9, other.Blocks.Count);
    }
}
