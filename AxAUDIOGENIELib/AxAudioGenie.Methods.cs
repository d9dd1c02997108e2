namespace AxAUDIOGENIELib
{
    using System.Windows.Forms;
    using AUDIOGENIELib;

    public partial class AxAudioGenie : AxHost
    {

        /// <summary>
        /// The class forwards every call to the hosted COM control and adds only one check: each
        /// wrapper throws InvalidActiveXStateException when ocx is null, which is before the
        /// control is attached or after it is released. Methods are virtual so a subclass can
        /// intercept a call without touching the COM interface.
        /// </summary>
        public virtual void ID3V2DeletePopularimeters()
        {
            // This guard must come before any use of ocx. Without it, a call made before the
            // control is created would fail with a NullReferenceException, which names no method.
            // The exception here carries the method name and the MethodInvoke kind instead.
            if ((this.ocx == null))
            {
                // The string passed is the member name used in the error report, so keep it in
                // step with the method name if the method is renamed.
                throw new AxHost.InvalidActiveXStateException("ID3V2DeletePopularimeters", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeletePopularimeters();
        }

        /// <summary>
        /// The index and file name go to the component unchecked. Range checking, and what happens
        /// with a missing or unwritable path, are left to the component, and the short result is
        /// whatever it returns.
        /// </summary>
        public virtual short WMAGetPicture(short index, string pictureFileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The result is kept in a local only so the value can be inspected before return.
            // Returning the call directly would behave the same.
            short ret_val_ = this.ocx.WMAGetPicture(index, pictureFileName);
            return ret_val_;
        }

        public virtual string WMAGetPictureDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.WMAGetPictureDescription(index);
            return ret_val_;
        }

        public virtual string WMAGetPictureMime(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureMime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.WMAGetPictureMime(index);
            return ret_val_;
        }

        public virtual short WMAGetPictureType(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictureType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.WMAGetPictureType(index);
            return ret_val_;
        }

        /// <summary>
        /// This count is the natural upper bound for the index arguments of the WMA picture getters
        /// and WMADeletePicture. This wrapper does not enforce it.
        /// </summary>
        public virtual short WMAGetPictures()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetPictures", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.WMAGetPictures();
            return ret_val_;
        }

        /// <summary>
        /// The arguments are forwarded in the same order as the COM signature: file, description,
        /// index, type. Reordering them here would silently pass strings into the wrong slots,
        /// because two of them share the type string.
        /// </summary>
        public virtual short WMASetPicture(string pictureFileName, string description, short index, short pictureType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMASetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.WMASetPicture(pictureFileName, description, index, pictureType);
            return ret_val_;
        }

        /// <summary>
        /// The get_ and set_ pair stands for an indexed COM property keyed by itemKey. C# cannot
        /// declare a named property with a parameter, so the two accessors are exposed as methods.
        /// </summary>
        public virtual string get_WMAUserItem(string itemKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_WMAUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.get_WMAUserItem(itemKey);
            return ret_val_;
        }

        /// <summary>
        /// param0 is the value assigned to the indexed property for itemKey. A null or unknown key
        /// is passed to the component as is.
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
        /// The keys come back as a single string. Any splitting into separate keys has to be done
        /// by the caller.
        /// </summary>
        public virtual string WMAGetItemKeys()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMAGetItemKeys", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.WMAGetItemKeys();
            return ret_val_;
        }

        /// <summary>
        /// Deleting by index may shift the indexes of the pictures after it, depending on the
        /// component. Callers deleting several pictures in a loop should not assume the indexes
        /// stay fixed.
        /// </summary>
        public virtual short WMADeletePicture(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMADeletePicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.WMADeletePicture(index);
            return ret_val_;
        }

        /// <summary>
        /// This one removes all WMA pictures in a single call and returns no status. Failures can
        /// only be seen through the component's last-error methods or a COM exception.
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
        /// The MPEG flag queries return short rather than bool because that is the type on the COM
        /// interface. Test the value against zero instead of comparing it to a specific true value.
        /// </summary>
        public virtual short MPEGIsProtected()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsProtected", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsProtected();
            return ret_val_;
        }

        public virtual string MPEGGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.MPEGGetVersion();
            return ret_val_;
        }

        /// <summary>
        /// The dialog is shown by the component itself, so this call blocks the calling thread
        /// until the dialog closes.
        /// </summary>
        public virtual void AboutBox()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        public virtual short MPEGIsCopyrighted()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsCopyrighted", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsCopyrighted();
            return ret_val_;
        }

        public virtual short MPEGIsOriginal()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsOriginal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsOriginal();
            return ret_val_;
        }

        public virtual short MPEGIsPadding()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsPadding", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsPadding();
            return ret_val_;
        }

        public virtual short MPEGIsPrivate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsPrivate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsPrivate();
            return ret_val_;
        }

        public virtual string MPEGGetEmphasis()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetEmphasis", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.MPEGGetEmphasis();
            return ret_val_;
        }

        public virtual string MPEGGetEncoder()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetEncoder", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.MPEGGetEncoder();
            return ret_val_;
        }

        public virtual int MPEGGetFramePosition()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFramePosition", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.MPEGGetFramePosition();
            return ret_val_;
        }

        public virtual int MPEGGetFrameSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFrameSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.MPEGGetFrameSize();
            return ret_val_;
        }

        public virtual int MPEGGetFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.MPEGGetFrames();
            return ret_val_;
        }

        public virtual string MPEGGetLayer()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGGetLayer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.MPEGGetLayer();
            return ret_val_;
        }

        public virtual short MPEGIsVBR()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGIsVBR", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGIsVBR();
            return ret_val_;
        }

        /// <summary>
        /// fileName names the file whose header bit is rewritten, and newValue is passed through
        /// without being limited to 0 or 1. The same applies to the original-bit and private-bit
        /// methods below.
        /// </summary>
        public virtual short MPEGModifyCopyrightBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyCopyrightBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGModifyCopyrightBit(fileName, newValue);
            return ret_val_;
        }

        public virtual short MPEGModifyOriginalBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyOriginalBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGModifyOriginalBit(fileName, newValue);
            return ret_val_;
        }

        public virtual short MPEGModifyPrivateBit(string fileName, short newValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPEGModifyPrivateBit", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPEGModifyPrivateBit(fileName, newValue);
            return ret_val_;
        }

        public virtual int MPPGetFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPPGetFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.MPPGetFrames();
            return ret_val_;
        }

        public virtual short MPPGetStreamVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MPPGetStreamVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.MPPGetStreamVersion();
            return ret_val_;
        }

        public virtual int OGGGetBitRateNominal()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGGetBitRateNominal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.OGGGetBitRateNominal();
            return ret_val_;
        }

        /// <summary>
        /// This writes the component's pending OGG tag state to fileName. The state must be loaded
        /// and edited through the component beforehand, because this wrapper keeps no state of its
        /// own.
        /// </summary>
        public virtual short OGGSaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.OGGSaveChangesToFile(fileName);
            return ret_val_;
        }

        /// <summary>
        /// Removing a tag changes the file on disk directly. The short result is the component's
        /// status and is the only failure signal apart from a COM exception.
        /// </summary>
        public virtual short OGGRemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGRemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.OGGRemoveTagFromFile(fileName);
            return ret_val_;
        }

        public virtual int WAVGetBitsPerSample()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBitsPerSample", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.WAVGetBitsPerSample();
            return ret_val_;
        }

        public virtual int WAVGetBlockAlign()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBlockAlign", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.WAVGetBlockAlign();
            return ret_val_;
        }

        public virtual int WAVGetBytesPerSecond()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetBytesPerSecond", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.WAVGetBytesPerSecond();
            return ret_val_;
        }

        public virtual int WAVGetChannels()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.WAVGetChannels();
            return ret_val_;
        }

        public virtual int WAVGetHeaderSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetHeaderSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.WAVGetHeaderSize();
            return ret_val_;
        }

        /// <summary>
        /// keyValue goes to the component unchanged, and this wrapper does nothing with it.
        /// </summary>
        public virtual void DisablePopupKey(string keyValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DisablePopupKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DisablePopupKey(keyValue);
        }

        public virtual int APEGetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEGetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.APEGetSize();
            return ret_val_;
        }

        public virtual short APEExists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEExists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.APEExists();
            return ret_val_;
        }

        public virtual string APEGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.APEGetVersion();
            return ret_val_;
        }

        public virtual short APERemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APERemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.APERemoveTagFromFile(fileName);
            return ret_val_;
        }

        public virtual short ID3V1Exists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1Exists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V1Exists();
            return ret_val_;
        }

        public virtual string ID3V1GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1GetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V1GetVersion();
            return ret_val_;
        }

        /// <summary>
        /// The ID3v1, APE and Lyrics remove and save calls all take an explicit file name. They can
        /// therefore target a file other than the one last read, and the component decides what
        /// that means.
        /// </summary>
        public virtual short ID3V1RemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1RemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V1RemoveTagFromFile(fileName);
            return ret_val_;
        }

        public virtual short ID3V1SaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1SaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V1SaveChangesToFile(fileName);
            return ret_val_;
        }

        public virtual short LYRICSExists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSExists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.LYRICSExists();
            return ret_val_;
        }

        public virtual int LYRICSGetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.LYRICSGetSize();
            return ret_val_;
        }

        public virtual int LYRICSGetStartPosition()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetStartPosition", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.LYRICSGetStartPosition();
            return ret_val_;
        }

        public virtual string LYRICSGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.LYRICSGetVersion();
            return ret_val_;
        }

        public virtual short LYRICSRemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSRemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.LYRICSRemoveTagFromFile(fileName);
            return ret_val_;
        }

        public virtual short LYRICSSaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LYRICSSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.LYRICSSaveChangesToFile(fileName);
            return ret_val_;
        }

        public virtual short ID3V2Exists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2Exists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2Exists();
            return ret_val_;
        }

        public virtual int ID3V2GetSize()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.ID3V2GetSize();
            return ret_val_;
        }

        public virtual string ID3V2GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetVersion();
            return ret_val_;
        }

        /// <summary>
        /// The index selects which comment slot to write, together with language and description.
        /// The component decides whether an index past the current count adds a new entry or fails.
        /// </summary>
        public virtual short ID3V2SetComment(short index, string language, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetComment", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2SetComment(index, language, description, text);
            return ret_val_;
        }

        public virtual string ID3V2GetCommentDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetCommentDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetCommentDescription(index);
            return ret_val_;
        }

        public virtual string ID3V2GetCommentLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetCommentLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetCommentLanguage(index);
            return ret_val_;
        }

        public virtual string ID3V2GetComment(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetComment", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetComment(index);
            return ret_val_;
        }

        /// <summary>
        /// This count bounds the index arguments of the comment getters above. The same pairing
        /// holds for the lyric and user-frame getters with their own count methods.
        /// </summary>
        public virtual short ID3V2GetComments()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetComments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2GetComments();
            return ret_val_;
        }

        /// <summary>
        /// The delete-all methods for comments, lyrics, user frames, texts, URLs and popularimeters
        /// return void. A failed delete therefore shows up only as a COM exception or through
        /// AUDIOGetLastErrorNumber.
        /// </summary>
        public virtual void ID3V2DeleteComments()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteComments", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteComments();
        }

        public virtual void ID3V2DeleteLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteLyrics();
        }

        public virtual void ID3V2DeleteUserFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserFrames();
        }

        public virtual void ID3V2DeleteUserTexts()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserTexts", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserTexts();
        }

        public virtual void ID3V2DeleteUserURLs()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteUserURLs", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteUserURLs();
        }

        /// <summary>
        /// The parameter layout matches ID3V2SetComment, so the same index, language, description
        /// and text rules apply to lyrics.
        /// </summary>
        public virtual short ID3V2SetLyric(short index, string language, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2SetLyric(index, language, description, text);
            return ret_val_;
        }

        public virtual string ID3V2GetLyricDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyricDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetLyricDescription(index);
            return ret_val_;
        }

        public virtual string ID3V2GetLyricLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyricLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetLyricLanguage(index);
            return ret_val_;
        }

        public virtual string ID3V2GetLyric(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetLyric(index);
            return ret_val_;
        }

        public virtual short ID3V2GetLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2GetLyrics();
            return ret_val_;
        }

        /// <summary>
        /// User frames take a language but no description, unlike comments and lyrics. Keep the
        /// three-argument order when passing values through.
        /// </summary>
        public virtual short ID3V2SetUserFrame(short index, string language, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetUserFrame", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2SetUserFrame(index, language, text);
            return ret_val_;
        }

        public virtual string ID3V2GetUserFrameLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrameLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetUserFrameLanguage(index);
            return ret_val_;
        }

        public virtual string ID3V2GetUserFrame(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrame", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetUserFrame(index);
            return ret_val_;
        }

        public virtual short ID3V2GetUserFrames()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2GetUserFrames();
            return ret_val_;
        }

        /// <summary>
        /// User texts take a description but no language. This is the reverse of user frames, so
        /// the two setters are easy to swap by mistake.
        /// </summary>
        public virtual short ID3V2SetUserText(short index, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetUserText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short ret_val_ = this.ocx.ID3V2SetUserText(index, description, text);
            return ret_val_;
        }

        public virtual string ID3V2GetUserTextDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserTextDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.ID3V2GetUserTextDescription(index);
            return ret_val_;
        }

        public virtual string AACGetHeaderType()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetHeaderType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AACGetHeaderType();
            return ret_val_;
        }

        public virtual string AACGetProfile()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetProfile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AACGetProfile();
            return ret_val_;
        }

        public virtual string AACGetBitRateType()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AACGetBitRateType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AACGetBitRateType();
            return ret_val_;
        }

        public virtual int AUDIOGetChannels()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.AUDIOGetChannels();
            return ret_val_;
        }

        public virtual float AUDIOGetDuration()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The explicit cast fixes this wrapper's return type as float whatever numeric type
            // the COM member returns. A wider type would be narrowed to about 7 significant
            // digits.
            float ret_val_ = ((float)(this.ocx.AUDIOGetDuration()));
            return ret_val_;
        }

        public virtual int AUDIOGetSampleRate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetSampleRate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.AUDIOGetSampleRate();
            return ret_val_;
        }

        public virtual int AUDIOGetBitrate()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetBitrate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.AUDIOGetBitrate();
            return ret_val_;
        }

        public virtual string AUDIOGetChannelMode()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetChannelMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AUDIOGetChannelMode();
            return ret_val_;
        }

        /// <summary>
        /// The number and text error methods read the component's last error. They are only
        /// meaningful right after the call being checked, because any later call through this
        /// wrapper may replace them.
        /// </summary>
        public virtual int AUDIOGetLastErrorNumber()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetLastErrorNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int ret_val_ = this.ocx.AUDIOGetLastErrorNumber();
            return ret_val_;
        }

        /// <summary>
        /// This is the text counterpart of AUDIOGetLastErrorNumber. Read both before making another
        /// component call so the two describe the same failure.
        /// </summary>
        public virtual string AUDIOGetLastErrorText()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetLastErrorText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AUDIOGetLastErrorText();
            return ret_val_;
        }

        public virtual string AUDIOGetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string ret_val_ = this.ocx.AUDIOGetVersion();
            return ret_val_;
        }
    }
}
