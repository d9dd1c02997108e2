// Stand-in for Bass.Net and the BASS audio library with its add-ons (Un4seen), which cannot be
// had here: only the members this project calls. Every stream decodes its whole file through
// ffmpeg to 16-bit PCM, keeping channels and sample rate. The playback device is a plain
// stand-in: a playing channel's position moves with elapsed time, and no sound is made.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Text;

namespace Un4seen.Bass
{
    public static class BassNet
    {
        // BASS works unregistered, so no key is checked and none is needed.
        public static void Registration(string eMail, string registrationKey)
        {
        }
    }

    [Flags]
    public enum BASSFlag
    {
        BASS_DEFAULT = 0,
        BASS_STREAM_AUTOFREE = 0x40000,
        BASS_STREAM_DECODE = 0x200000,
    }

    [Flags]
    public enum BASSInit
    {
        BASS_DEVICE_DEFAULT = 0,
        BASS_DEVICE_LATENCY = 0x100,
    }

    public enum BASSActive
    {
        BASS_ACTIVE_STOPPED = 0,
        BASS_ACTIVE_PLAYING = 1,
        BASS_ACTIVE_STALLED = 2,
        BASS_ACTIVE_PAUSED = 3,
    }

    public static class Bass
    {
        static readonly object gate = new object();
        static readonly Dictionary<int, Channel> channels = new Dictionary<int, Channel>();
        static bool initialised;
        static int lastHandle = 0x10000;

        // Refuses while the device is initialised, until BASS_Free.
        public static bool BASS_Init(int device, int freq, BASSInit flags, IntPtr win, Guid clsid)
        {
            lock (gate)
            {
                if (initialised) return false;
                initialised = true;
                return true;
            }
        }

        public static bool BASS_Free()
        {
            lock (gate)
            {
                if (!initialised) return false;
                channels.Clear();
                initialised = false;
                return true;
            }
        }

        // Stops the output, pausing every channel on it.
        public static bool BASS_Stop()
        {
            lock (gate)
            {
                foreach (Channel channel in channels.Values) channel.Pause();
                return initialised;
            }
        }

        // Returns 0, BASS's failure value, without an initialised device or when ffmpeg cannot
        // read the file.
        public static int BASS_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            lock (gate)
            {
                if (!initialised) return 0;
            }
            Channel channel = Channel.Decode(file, flags);
            if (channel == null) return 0;
            lock (gate)
            {
                channels.Add(++lastHandle, channel);
                return lastHandle;
            }
        }

        public static bool BASS_StreamFree(int handle)
        {
            lock (gate) return channels.Remove(handle);
        }

        // A decoding channel cannot be played; restart plays from the start.
        public static bool BASS_ChannelPlay(int handle, bool restart)
        {
            Channel channel = Find(handle);
            return channel != null && channel.Play(restart);
        }

        public static bool BASS_ChannelPause(int handle)
        {
            Channel channel = Find(handle);
            return channel != null && channel.Pause();
        }

        public static bool BASS_ChannelStop(int handle)
        {
            Channel channel = Find(handle);
            if (channel == null) return false;
            channel.Stop();
            if ((channel.Flags & BASSFlag.BASS_STREAM_AUTOFREE) != 0) BASS_StreamFree(handle);
            return true;
        }

        public static BASSActive BASS_ChannelIsActive(int handle)
        {
            Channel channel = Find(handle);
            return channel == null ? BASSActive.BASS_ACTIVE_STOPPED : channel.Active;
        }

        // Lengths and positions count bytes; -1 is BASS's failure value.
        public static long BASS_ChannelGetLength(int handle)
        {
            Channel channel = Find(handle);
            return channel == null ? -1 : channel.Data.Length;
        }

        public static long BASS_ChannelGetPosition(int handle)
        {
            Channel channel = Find(handle);
            return channel == null ? -1 : channel.Position;
        }

        // Hands out a decoding channel's next bytes and returns their count, or -1 when none
        // are left.
        public static int BASS_ChannelGetData(int handle, byte[] buffer, int length)
        {
            Channel channel = Find(handle);
            return channel == null ? -1 : channel.Read(buffer, Math.Min(length, buffer.Length));
        }

        public static int BASS_ChannelGetData(int handle, short[] buffer, int length)
        {
            byte[] bytes = new byte[Math.Min(length, buffer.Length * 2)];
            int read = BASS_ChannelGetData(handle, bytes, bytes.Length);
            if (read > 0) Buffer.BlockCopy(bytes, 0, buffer, 0, read);
            return read;
        }

        // The channel behind a handle; an auto-free stream whose playback has ended is freed
        // here, as it would have been when it ended.
        internal static Channel Find(int handle)
        {
            lock (gate)
            {
                Channel channel;
                if (!channels.TryGetValue(handle, out channel)) return null;
                if (channel.Ended && (channel.Flags & BASSFlag.BASS_STREAM_AUTOFREE) != 0)
                {
                    channels.Remove(handle);
                    return null;
                }
                return channel;
            }
        }
    }

    internal sealed class Channel
    {
        internal byte[] Data;
        internal int Freq;
        internal int Chans;
        internal BASSFlag Flags;
        // Each byte a decoding channel hands out is also written here, for EncoderWMA.
        internal Stream Tap;
        long position;
        Stopwatch clock;
        bool paused;

        bool Decoding { get { return (Flags & BASSFlag.BASS_STREAM_DECODE) != 0; } }

        internal long Position
        {
            get
            {
                lock (this)
                {
                    if (clock == null) return position;
                    long played = position + clock.ElapsedMilliseconds * Freq * Chans * 2 / 1000;
                    return Math.Min(played - played % (Chans * 2), Data.Length);
                }
            }
        }

        internal bool Ended { get { return clock != null && Position >= Data.Length; } }

        internal BASSActive Active
        {
            get
            {
                if (Decoding) return position < Data.Length ? BASSActive.BASS_ACTIVE_PLAYING : BASSActive.BASS_ACTIVE_STOPPED;
                if (paused) return BASSActive.BASS_ACTIVE_PAUSED;
                return clock != null && !Ended ? BASSActive.BASS_ACTIVE_PLAYING : BASSActive.BASS_ACTIVE_STOPPED;
            }
        }

        internal bool Play(bool restart)
        {
            if (Decoding) return false;
            lock (this)
            {
                position = restart ? 0 : Position;
                clock = Stopwatch.StartNew();
                paused = false;
            }
            return true;
        }

        internal bool Pause()
        {
            if (clock == null) return false;
            Stop();
            paused = true;
            return true;
        }

        internal void Stop()
        {
            lock (this)
            {
                position = Position;
                clock = null;
                paused = false;
            }
        }

        internal int Read(byte[] buffer, int length)
        {
            if (!Decoding || position >= Data.Length) return -1;
            int count = (int)Math.Min(length, Data.Length - position);
            Array.Copy(Data, position, buffer, 0, count);
            position += count;
            if (Tap != null) Tap.Write(buffer, 0, count);
            return count;
        }

        // The whole file as ffmpeg decodes it to a 16-bit WAV, read from its RIFF chunks; null
        // when ffmpeg fails.
        internal static Channel Decode(string file, BASSFlag flags)
        {
            if (!File.Exists(file)) return null;
            ProcessStartInfo start = new ProcessStartInfo("ffmpeg", "-v quiet -nostdin -i \"" + file + "\" -vn -f wav -c:a pcm_s16le -");
            start.UseShellExecute = false;
            start.RedirectStandardOutput = true;
            byte[] wav;
            using (Process ffmpeg = Process.Start(start))
            using (MemoryStream output = new MemoryStream())
            {
                ffmpeg.StandardOutput.BaseStream.CopyTo(output);
                ffmpeg.WaitForExit();
                if (ffmpeg.ExitCode != 0) return null;
                wav = output.ToArray();
            }
            Channel channel = new Channel { Flags = flags };
            for (int at = 12; at + 8 <= wav.Length; at += 8 + BitConverter.ToInt32(wav, at + 4))
            {
                string id = Encoding.ASCII.GetString(wav, at, 4);
                if (id == "fmt ")
                {
                    channel.Chans = BitConverter.ToInt16(wav, at + 10);
                    channel.Freq = BitConverter.ToInt32(wav, at + 12);
                }
                else if (id == "data" && channel.Chans > 0)
                {
                    // A piped WAV leaves the data size open: the data runs to the end.
                    int length = wav.Length - at - 8;
                    channel.Data = new byte[length - length % (channel.Chans * 2)];
                    Array.Copy(wav, at + 8, channel.Data, 0, channel.Data.Length);
                    return channel;
                }
            }
            return null;
        }
    }
}
