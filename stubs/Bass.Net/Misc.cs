// Stand-in for Bass.Net's Un4seen.Bass.Misc helpers (Un4seen): WaveWriter writes a real WAV
// file; EncoderWMA hands on to ffmpeg's WMA encoder.
using System;
using System.Diagnostics;
using System.IO;
using Un4seen.Bass.AddOn.Enc;

namespace Un4seen.Bass.Misc
{
    public class WaveWriter
    {
        readonly BinaryWriter file;
        readonly int freq;
        readonly int chans;
        readonly int bits;
        readonly bool rewrite;
        int dataBytes;

        // The header takes the stream's channels and rate and the bits asked for; with
        // rewrite, Close puts the final sizes in it.
        public WaveWriter(string fileName, int stream, int bitsPerSample, bool rewrite)
        {
            Channel channel = Bass.Find(stream);
            if (channel == null) throw new ArgumentException("not a stream", "stream");
            freq = channel.Freq;
            chans = channel.Chans;
            bits = bitsPerSample;
            this.rewrite = rewrite;
            file = new BinaryWriter(File.Create(fileName));
            WriteHeader();
        }

        void WriteHeader()
        {
            file.Write("RIFF".ToCharArray());
            file.Write(36 + dataBytes);
            file.Write("WAVEfmt ".ToCharArray());
            file.Write(16);
            file.Write((short)1);
            file.Write((short)chans);
            file.Write(freq);
            file.Write(freq * chans * bits / 8);
            file.Write((short)(chans * bits / 8));
            file.Write((short)bits);
            file.Write("data".ToCharArray());
            file.Write(dataBytes);
        }

        // length counts the buffer's bytes; each 16-bit sample is written in the file's bits.
        public void Write(short[] buffer, int length)
        {
            for (int i = 0; i < length / 2; i++)
            {
                if (bits == 8)
                {
                    file.Write((byte)((buffer[i] >> 8) + 128));
                    continue;
                }
                long sample = (long)buffer[i] << (bits - 16);
                for (int b = 0; b < bits / 8; b++) file.Write((byte)(sample >> (8 * b)));
            }
            dataBytes += length / 2 * (bits / 8);
        }

        public void Close()
        {
            if (rewrite)
            {
                file.Seek(0, SeekOrigin.Begin);
                WriteHeader();
            }
            file.Close();
        }
    }

    // Encodes what BASS_ChannelGetData reads from the channel between Start and Stop.
    public class EncoderWMA
    {
        readonly int channel;
        MemoryStream pcm;

        public EncoderWMA(int channel)
        {
            this.channel = channel;
            WMA_Bitrate = 128;
            WMA_VBRQuality = 75;
        }

        // The real encoder's folder; ffmpeg is found on the PATH.
        public string EncoderDirectory { get; set; }
        // Only the channel's data is encoded, as with no input file.
        public string InputFile { get; set; }
        public string OutputFile { get; set; }
        // ffmpeg has no WMA Pro encoder: WMA 2 is written either way.
        public bool WMA_UsePro { get; set; }
        // kbps
        public int WMA_Bitrate { get; set; }
        public bool WMA_UseVBR { get; set; }
        // 0 to 100; ffmpeg's WMA encoder has no VBR mode, so the quality picks the bitrate.
        public int WMA_VBRQuality { get; set; }

        public bool EncoderExists
        {
            get
            {
                try
                {
                    ProcessStartInfo start = new ProcessStartInfo("ffmpeg", "-hide_banner -encoders");
                    start.UseShellExecute = false;
                    start.RedirectStandardOutput = true;
                    using (Process ffmpeg = Process.Start(start))
                    {
                        return ffmpeg.StandardOutput.ReadToEnd().Contains(" wmav2 ");
                    }
                }
                catch (System.ComponentModel.Win32Exception)
                {
                    return false;
                }
            }
        }

        public bool Start(ENCODEPROC proc, IntPtr user, bool paused)
        {
            Channel source = Bass.Find(channel);
            if (source == null) return false;
            // As the real encoder does, the output file is opened when the encoder starts.
            try { File.Create(OutputFile).Dispose(); }
            catch (Exception e) when (e is IOException || e is UnauthorizedAccessException) { return false; }
            pcm = new MemoryStream();
            source.Tap = pcm;
            return true;
        }

        public bool Stop()
        {
            Channel source = Bass.Find(channel);
            if (pcm == null || source == null) return false;
            source.Tap = null;
            int kbps = WMA_UseVBR ? 48 + 2 * WMA_VBRQuality : WMA_Bitrate;
            ProcessStartInfo start = new ProcessStartInfo("ffmpeg", string.Format(
                "-v error -y -f s16le -ar {0} -ac {1} -i - -c:a wmav2 -b:a {2}k \"{3}\"", source.Freq, source.Chans, kbps, OutputFile));
            start.UseShellExecute = false;
            start.RedirectStandardInput = true;
            using (Process ffmpeg = Process.Start(start))
            {
                pcm.WriteTo(ffmpeg.StandardInput.BaseStream);
                ffmpeg.StandardInput.Close();
                ffmpeg.WaitForExit();
                pcm = null;
                return ffmpeg.ExitCode == 0;
            }
        }
    }
}
