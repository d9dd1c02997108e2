/*
 * Exposes the hosted ActiveX control's audio-file calls to Windows Forms code as virtual methods
 * on the AxHost wrapper. Every method has the same shape. It first reads the shared ocx field, and
 * if no control instance is attached it throws AxHost.InvalidActiveXStateException carrying the
 * method's name and the kind MethodInvoke. Otherwise it forwards its arguments unchanged and
 * returns the control's result as is. The wrapper keeps no state of its own beyond ocx and checks,
 * converts or caches nothing, so index ranges, file access and the meaning of returned status
 * codes are all settled by the control.
 */
namespace AxAUDIOGENIELib
{
    using System.Windows.Forms;
    using AUDIOGENIELib;

    public partial class AxAudioGenie : AxHost
    {

        /// <summary>
        /// Returns void, so a caller gets no status value back from this call.
        /// </summary>
        public virtual void ID3V2DeletePopularimeters()
        {
            // This check comes before the forward so that calling on a detached wrapper fails with
            // a named AxHost exception instead of a NullReferenceException from the ocx
            // dereference.
            if ((this.ocx == null))
            {
                // The string passed here is what the exception reports as the failing member, and
                // MethodInvoke marks it as a method call rather than a property get or set.
                throw new AxHost.InvalidActiveXStateException("ID3V2DeletePopularimeters", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeletePopularimeters();
        }

        /// <summary>
        /// Passes the index and the target file name straight to the control and returns its short
        /// status untouched. No range check happens here, so even a negative index reaches the
        /// control.
        /// </summary>
        public virtual short WMAGetPicture(short index, string pictureFileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetPicture(index, pictureFileName);
        }

        /// <summary>
        /// Returns the control's string for the index with no null or empty substitution, so
        /// callers must cope with whatever the control yields for an index it does not hold.
        /// </summary>
        public virtual string WMAGetPictureDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetPictureDescription(index);
        }

        /// <summary>
        /// Uses the same index argument as WMAGetPictureDescription and adds nothing beyond the
        /// attach check.
        /// </summary>
        public virtual string WMAGetPictureMime(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureMime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetPictureMime(index);
        }

        /// <summary>
        /// Returns the picture type as a raw short code, with no mapping to an enum or name.
        /// </summary>
        public virtual short WMAGetPictureType(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetPictureType(index);
        }

        /// <summary>
        /// Takes no arguments, and its short result is limited to the range -32768 to 32767.
        /// </summary>
        public virtual short WMAGetPictures()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictures", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetPictures();
        }

        /// <summary>
        /// Arguments go through in the order file name, description, index, type. Because index and
        /// pictureType are both short, swapping them still compiles, so call sites need care.
        /// </summary>
        public virtual short WMASetPicture(string pictureFileName, string description, short index, short pictureType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMASetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMASetPicture(pictureFileName, description, index, pictureType);
        }

        /// <summary>
        /// Written as a plain method taking a key rather than as a C# indexer. An attach failure is
        /// still reported with kind MethodInvoke, not PropertyGet.
        /// </summary>
        public virtual string get_WMAUserItem(string itemKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_WMAUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_WMAUserItem(itemKey);
        }

        /// <summary>
        /// Pairs with get_WMAUserItem: the key comes first and the new value is param0. It returns
        /// void, so no success status reaches the caller.
        /// </summary>
        public virtual void set_WMAUserItem(string itemKey, string param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_WMAUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_WMAUserItem(itemKey, param0);
        }

        /// <summary>
        /// Returns one string from the control; any splitting of it into separate keys is left to
        /// the caller.
        /// </summary>
        public virtual string WMAGetItemKeys()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetItemKeys", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMAGetItemKeys();
        }

        /// <summary>
        /// Unlike WMADeletePictures, this one takes an index and returns the control's short
        /// status.
        /// </summary>
        public virtual short WMADeletePicture(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMADeletePicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMADeletePicture(index);
        }

        /// <summary>
        /// Takes no index and returns void, so the caller cannot tell from this call how many items
        /// were removed.
        /// </summary>
        public virtual void WMADeletePictures()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMADeletePictures", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WMADeletePictures();
        }

        /// <summary>
        /// The MPEG flag queries return short, not bool, so callers must compare the value
        /// themselves; the wrapper does not convert it.
        /// </summary>
        public virtual short MPEGIsProtected()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsProtected", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsProtected();
        }

        /// <summary>
        /// The string is returned exactly as the control gives it, with no trimming.
        /// </summary>
        public virtual string MPEGGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetVersion();
        }

        /// <summary>
        /// This is the one member here unrelated to audio data. It still needs an attached control
        /// because the call goes to ocx like every other.
        /// </summary>
        public virtual void AboutBox()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        /// <summary>
        /// Another short-valued flag, returned the same way as MPEGIsProtected.
        /// </summary>
        public virtual short MPEGIsCopyrighted()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsCopyrighted", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsCopyrighted();
        }

        /// <summary>
        /// Short-valued flag, passed back without conversion.
        /// </summary>
        public virtual short MPEGIsOriginal()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsOriginal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsOriginal();
        }

        /// <summary>
        /// Short-valued flag, passed back without conversion.
        /// </summary>
        public virtual short MPEGIsPadding()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsPadding", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsPadding();
        }

        /// <summary>
        /// Short-valued flag; it reads state from the control rather than from a file named here.
        /// </summary>
        public virtual short MPEGIsPrivate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsPrivate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsPrivate();
        }

        /// <summary>
        /// Returns text rather than a numeric code, unlike the short-valued MPEG flags above.
        /// </summary>
        public virtual string MPEGGetEmphasis()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetEmphasis", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetEmphasis();
        }

        /// <summary>
        /// Returns the control's string unchanged, with no null check.
        /// </summary>
        public virtual string MPEGGetEncoder()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetEncoder", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetEncoder();
        }

        /// <summary>
        /// Returns an int, so values up to 2,147,483,647 fit; no widening to long is done here.
        /// </summary>
        public virtual int MPEGGetFramePosition()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFramePosition", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetFramePosition();
        }

        /// <summary>
        /// Int result passed back unchanged; the wrapper does not combine it with MPEGGetFrames or
        /// MPEGGetFramePosition.
        /// </summary>
        public virtual int MPEGGetFrameSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFrameSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetFrameSize();
        }

        /// <summary>
        /// Int frame count straight from the control, with no caching between calls.
        /// </summary>
        public virtual int MPEGGetFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetFrames();
        }

        /// <summary>
        /// Returns the layer as a string, not a number, so comparisons must be done on text.
        /// </summary>
        public virtual string MPEGGetLayer()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetLayer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGGetLayer();
        }

        /// <summary>
        /// Short-valued flag, like the other MPEG queries.
        /// </summary>
        public virtual short MPEGIsVBR()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsVBR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGIsVBR();
        }

        /// <summary>
        /// Works on the named file rather than on anything held by the wrapper. fileName and
        /// newValue go through unchanged, and the short result is the control's status.
        /// </summary>
        public virtual short MPEGModifyCopyrightBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyCopyrightBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGModifyCopyrightBit(fileName, newValue);
        }

        /// <summary>
        /// Same shape as MPEGModifyCopyrightBit. Because newValue is a short, any value, not just 0
        /// or 1, reaches the control.
        /// </summary>
        public virtual short MPEGModifyOriginalBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyOriginalBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGModifyOriginalBit(fileName, newValue);
        }

        /// <summary>
        /// Same shape as MPEGModifyCopyrightBit, with the file path given by the caller on each
        /// call.
        /// </summary>
        public virtual short MPEGModifyPrivateBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyPrivateBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPEGModifyPrivateBit(fileName, newValue);
        }

        /// <summary>
        /// Int count straight from the control; it is a separate call from MPEGGetFrames.
        /// </summary>
        public virtual int MPPGetFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPPGetFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPPGetFrames();
        }

        /// <summary>
        /// Returns the stream version as a short rather than as the string form used by the tag
        /// version getters.
        /// </summary>
        public virtual short MPPGetStreamVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPPGetStreamVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MPPGetStreamVersion();
        }

        /// <summary>
        /// Int result passed back unchanged, with no unit conversion in the wrapper.
        /// </summary>
        public virtual int OGGGetBitRateNominal()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGGetBitRateNominal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OGGGetBitRateNominal();
        }

        /// <summary>
        /// Takes the target path explicitly. The wrapper records no file of its own, so the caller
        /// must supply it on every save.
        /// </summary>
        public virtual short OGGSaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OGGSaveChangesToFile(fileName);
        }

        /// <summary>
        /// Path-based like OGGSaveChangesToFile; the short result is the control's status, not
        /// interpreted here.
        /// </summary>
        public virtual short OGGRemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGRemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OGGRemoveTagFromFile(fileName);
        }

        /// <summary>
        /// The WAV getters return int values straight from the control and do no arithmetic between
        /// them.
        /// </summary>
        public virtual int WAVGetBitsPerSample()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBitsPerSample", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetBitsPerSample();
        }

        /// <summary>
        /// Int result with no check against WAVGetChannels or WAVGetBitsPerSample.
        /// </summary>
        public virtual int WAVGetBlockAlign()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBlockAlign", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetBlockAlign();
        }

        /// <summary>
        /// Int result; the wrapper does not derive it from other WAV values.
        /// </summary>
        public virtual int WAVGetBytesPerSecond()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBytesPerSecond", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetBytesPerSecond();
        }

        /// <summary>
        /// Int here, as with AUDIOGetChannels further down; the two are separate control calls.
        /// </summary>
        public virtual int WAVGetChannels()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetChannels();
        }

        /// <summary>
        /// Int result passed back unchanged.
        /// </summary>
        public virtual int WAVGetHeaderSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetHeaderSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetHeaderSize();
        }

        /// <summary>
        /// Forwards keyValue unchecked and returns void, so no status comes back to the caller.
        /// </summary>
        public virtual void DisablePopupKey(string keyValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DisablePopupKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DisablePopupKey(keyValue);
        }

        /// <summary>
        /// Int size straight from the control.
        /// </summary>
        public virtual int APEGetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEGetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APEGetSize();
        }

        /// <summary>
        /// Existence is reported as a short, not a bool, like the other Exists queries.
        /// </summary>
        public virtual short APEExists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEExists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APEExists();
        }

        /// <summary>
        /// Version is returned as a string, with no parsing into numbers.
        /// </summary>
        public virtual string APEGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APEGetVersion();
        }

        /// <summary>
        /// Path-based removal returning the control's short status unchanged.
        /// </summary>
        public virtual short APERemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APERemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APERemoveTagFromFile(fileName);
        }

        /// <summary>
        /// Short-valued existence flag for this tag kind.
        /// </summary>
        public virtual short ID3V1Exists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1Exists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1Exists();
        }

        /// <summary>
        /// Returns the version text as the control gives it.
        /// </summary>
        public virtual string ID3V1GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1GetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1GetVersion();
        }

        /// <summary>
        /// Takes the file path from the caller; nothing is remembered between calls.
        /// </summary>
        public virtual short ID3V1RemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1RemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1RemoveTagFromFile(fileName);
        }

        /// <summary>
        /// Save and remove for this tag kind both take a file path and return a short status.
        /// </summary>
        public virtual short ID3V1SaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1SaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1SaveChangesToFile(fileName);
        }

        /// <summary>
        /// Short-valued existence flag, like APEExists and ID3V1Exists.
        /// </summary>
        public virtual short LYRICSExists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSExists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSExists();
        }

        /// <summary>
        /// Int size straight from the control.
        /// </summary>
        public virtual int LYRICSGetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSGetSize();
        }

        /// <summary>
        /// Int position passed back unchanged; the wrapper does not check it against LYRICSGetSize.
        /// </summary>
        public virtual int LYRICSGetStartPosition()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetStartPosition", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSGetStartPosition();
        }

        /// <summary>
        /// Version string returned as is.
        /// </summary>
        public virtual string LYRICSGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSGetVersion();
        }

        /// <summary>
        /// Path-based removal with a short status result.
        /// </summary>
        public virtual short LYRICSRemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSRemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSRemoveTagFromFile(fileName);
        }

        /// <summary>
        /// Path-based save with a short status result.
        /// </summary>
        public virtual short LYRICSSaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LYRICSSaveChangesToFile(fileName);
        }

        /// <summary>
        /// Short-valued existence flag for this tag kind.
        /// </summary>
        public virtual short ID3V2Exists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2Exists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2Exists();
        }

        /// <summary>
        /// Int size straight from the control.
        /// </summary>
        public virtual int ID3V2GetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSize();
        }

        /// <summary>
        /// Version string returned as is.
        /// </summary>
        public virtual string ID3V2GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetVersion();
        }

        /// <summary>
        /// The index comes first, then language, description and text. All three strings share one
        /// type, so passing them in the wrong order compiles and reaches the control unchanged.
        /// </summary>
        public virtual short ID3V2SetComment(short index, string language, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetComment", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetComment(index, language, description, text);
        }

        /// <summary>
        /// Index-based getter returning a string, with no range check here.
        /// </summary>
        public virtual string ID3V2GetCommentDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetCommentDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetCommentDescription(index);
        }

        /// <summary>
        /// Same index argument as ID3V2GetCommentDescription; the string comes back unchanged.
        /// </summary>
        public virtual string ID3V2GetCommentLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetCommentLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetCommentLanguage(index);
        }

        /// <summary>
        /// Returns the comment text for the index exactly as the control reports it.
        /// </summary>
        public virtual string ID3V2GetComment(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetComment", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetComment(index);
        }

        /// <summary>
        /// Short result, so it is limited to the range of a short.
        /// </summary>
        public virtual short ID3V2GetComments()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetComments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetComments();
        }

        /// <summary>
        /// Returns void, so a caller learns nothing from this call about what was removed.
        /// </summary>
        public virtual void ID3V2DeleteComments()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteComments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteComments();
        }

        /// <summary>
        /// Void delete, like ID3V2DeleteComments.
        /// </summary>
        public virtual void ID3V2DeleteLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteLyrics();
        }

        /// <summary>
        /// Void delete with no index, so it takes no selection from the caller.
        /// </summary>
        public virtual void ID3V2DeleteUserFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserFrames();
        }

        /// <summary>
        /// Void delete; the wrapper adds only the attach check.
        /// </summary>
        public virtual void ID3V2DeleteUserTexts()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserTexts", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserTexts();
        }

        /// <summary>
        /// Void delete, passed straight to the control.
        /// </summary>
        public virtual void ID3V2DeleteUserURLs()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserURLs", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserURLs();
        }

        /// <summary>
        /// Same argument order as ID3V2SetComment: index, language, description, text.
        /// </summary>
        public virtual short ID3V2SetLyric(short index, string language, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetLyric(index, language, description, text);
        }

        /// <summary>
        /// Index-based string getter with no range check in the wrapper.
        /// </summary>
        public virtual string ID3V2GetLyricDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyricDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetLyricDescription(index);
        }

        /// <summary>
        /// Uses the same index argument as ID3V2GetLyricDescription.
        /// </summary>
        public virtual string ID3V2GetLyricLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyricLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetLyricLanguage(index);
        }

        /// <summary>
        /// Returns the lyric text for the index exactly as the control gives it.
        /// </summary>
        public virtual string ID3V2GetLyric(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetLyric(index);
        }

        /// <summary>
        /// Short-valued result returned unchanged.
        /// </summary>
        public virtual short ID3V2GetLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetLyrics();
        }

        /// <summary>
        /// Takes three arguments with no description, unlike ID3V2SetComment and ID3V2SetLyric; the
        /// short status is returned untouched.
        /// </summary>
        public virtual short ID3V2SetUserFrame(short index, string language, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetUserFrame", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetUserFrame(index, language, text);
        }

        /// <summary>
        /// Index-based string getter, passed through unchanged.
        /// </summary>
        public virtual string ID3V2GetUserFrameLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrameLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserFrameLanguage(index);
        }

        /// <summary>
        /// Returns the stored text for the index with no null substitution.
        /// </summary>
        public virtual string ID3V2GetUserFrame(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrame", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserFrame(index);
        }

        /// <summary>
        /// Short-valued result returned unchanged.
        /// </summary>
        public virtual short ID3V2GetUserFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserFrames();
        }

        /// <summary>
        /// Takes a description and text but no language; the arguments go through in this order.
        /// </summary>
        public virtual short ID3V2SetUserText(short index, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetUserText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetUserText(index, description, text);
        }

        /// <summary>
        /// Index-based string getter with no range check here.
        /// </summary>
        public virtual string ID3V2GetUserTextDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserTextDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserTextDescription(index);
        }

        /// <summary>
        /// Returns text describing the header rather than a numeric code.
        /// </summary>
        public virtual string AACGetHeaderType()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetHeaderType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AACGetHeaderType();
        }

        /// <summary>
        /// String result returned as the control gives it.
        /// </summary>
        public virtual string AACGetProfile()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetProfile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AACGetProfile();
        }

        /// <summary>
        /// String result, so callers compare text rather than a flag value.
        /// </summary>
        public virtual string AACGetBitRateType()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetBitRateType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AACGetBitRateType();
        }

        /// <summary>
        /// Int channel count straight from the control, separate from WAVGetChannels.
        /// </summary>
        public virtual int AUDIOGetChannels()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetChannels();
        }

        /// <summary>
        /// The only float-returning member in this file; the value is passed back without rounding.
        /// </summary>
        public virtual float AUDIOGetDuration()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetDuration();
        }

        /// <summary>
        /// Int result with no unit conversion in the wrapper.
        /// </summary>
        public virtual int AUDIOGetSampleRate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetSampleRate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetSampleRate();
        }

        /// <summary>
        /// Int result passed back unchanged.
        /// </summary>
        public virtual int AUDIOGetBitrate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetBitrate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetBitrate();
        }

        /// <summary>
        /// Returns the mode as text, while AUDIOGetChannels gives a number.
        /// </summary>
        public virtual string AUDIOGetChannelMode()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetChannelMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetChannelMode();
        }

        /// <summary>
        /// The number and the text come from separate calls. Each re-checks ocx, so if the control
        /// is detached between them the second call throws.
        /// </summary>
        public virtual int AUDIOGetLastErrorNumber()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetLastErrorNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetLastErrorNumber();
        }

        /// <summary>
        /// String counterpart of AUDIOGetLastErrorNumber, returned without trimming.
        /// </summary>
        public virtual string AUDIOGetLastErrorText()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetLastErrorText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetLastErrorText();
        }

        /// <summary>
        /// Version string returned as the control gives it, with no parsing.
        /// </summary>
        public virtual string AUDIOGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOGetVersion();
        }
    }
}
