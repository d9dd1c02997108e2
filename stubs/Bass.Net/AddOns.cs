// Stand-in for the BASS add-ons' Bass.Net classes (Un4seen): each add-on's stream opens its
// format the way Bass.BASS_StreamCreateFile does, through ffmpeg.
namespace Un4seen.Bass.AddOn.Flac
{
    public static class BassFlac
    {
        /// <summary>
        /// Unlike the real add-ons, each of which opens only its own format, every stream function
        /// here opens any file ffmpeg decodes; offset and length reach the Bass stub, which ignores
        /// them, where BASS reads only that part of the file.
        /// </summary>
        public static int BASS_FLAC_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Mpc
{
    public static class BassMpc
    {
        public static int BASS_MPC_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Ofr
{
    public static class BassOfr
    {
        public static int BASS_OFR_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Tta
{
    public static class BassTta
    {
        public static int BASS_TTA_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Wv
{
    public static class BassWv
    {
        public static int BASS_WV_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Aac
{
    public static class BassAac
    {
        public static int BASS_AAC_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Alac
{
    public static class BassAlac
    {
        public static int BASS_ALAC_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Ape
{
    public static class BassApe
    {
        public static int BASS_APE_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Spx
{
    public static class BassSpx
    {
        public static int BASS_SPX_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Cd
{
    public static class BassCd
    {
        /// <summary>
        /// BASSCD opens a track's .cda file on a CD drive; this stub decodes any file from start to
        /// end.
        /// </summary>
        public static int BASS_CD_StreamCreateFile(string file, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, 0, 0, flags);
        }
    }
}

namespace Un4seen.Bass.AddOn.Wma
{
    using System.Linq;

    public static class BassWma
    {
        public static int BASS_WMA_StreamCreateFile(string file, long offset, long length, BASSFlag flags)
        {
            return Bass.BASS_StreamCreateFile(file, offset, length, flags);
        }

        // The CBR bitrates, in bits per second, that the WMA encoder (EncoderWMA, through
        // ffmpeg) takes for this format: ffmpeg's floor of 24 kbps, up to 2 bits a sample.
        public static int[] BASS_WMA_EncodeGetRates(int freq, int chans, int flags)
        {
            int[] rates = { 32000, 48000, 64000, 80000, 96000, 128000, 160000, 192000, 256000, 320000 };
            return rates.Where(rate => freq <= 48000 && rate <= freq * chans * 2).ToArray();
        }
    }
}

namespace Un4seen.Bass.AddOn.Enc
{
    public delegate void ENCODEPROC(int handle, int channel, System.IntPtr buffer, int length, System.IntPtr user);
}
