/* Plain stand-in for lpac_codec_api.dll, the LPAC codec's Windows DLL, which cannot be had
   here: it writes the output file from the input unchanged. The codes are modLPAC's: 0 is
   enSuccessfull and deSuccessfull; a file that cannot be opened gives enFileOpenFailed (2)
   or deFileOpenFailed (4). The build compiles it with gcc beside the decoder library. */
#include <stdint.h>
#include <stdio.h>

static int64_t copy(const char *input, const char *output, int64_t openFailed)
{
    char buffer[65536];
    size_t count;
    FILE *in = fopen(input, "rb");
    FILE *out = in ? fopen(output, "wb") : NULL;
    if (!out) {
        if (in) fclose(in);
        return openFailed;
    }
    while ((count = fread(buffer, 1, sizeof buffer, in)) > 0) fwrite(buffer, 1, count, out);
    fclose(in);
    fclose(out);
    return 0;
}

int64_t EncodeWaveFile(const char *strInFile, const char *strOutFile, int32_t version,
                       int32_t compMode, int32_t joint, int64_t randomAccess)
{
    return copy(strInFile, strOutFile, 2);
}

int64_t DecodePacFile(const char *strInputFile, const char *strOutputFile)
{
    return copy(strInputFile, strOutputFile, 4);
}
