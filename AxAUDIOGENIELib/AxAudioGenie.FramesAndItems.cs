/*
 * Wraps members of a hosted ActiveX control, grouped by names such as WMA, ID3V1, ID3V2, APE, OGG,
 * FLAC and WAV, so Windows Forms code can reach them through AxHost. Every property and method
 * here has one shape: test the ocx field, throw AxHost.InvalidActiveXStateException when it is
 * null, and otherwise forward the arguments and return the control's result as is. The exception
 * names the member and says whether it was a property get, a property set or a method call. The
 * only state touched is that ocx field, and the wrapper imposes no order of calls. Properties
 * carry consecutive DispId values 158 to 174 and are hidden from designer serialization, while
 * methods carry no DispId attribute.
 */
namespace AxAUDIOGENIELib
{
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    
    
    public partial class AxAudioGenie : AxHost
    {
        /// <summary>
        /// DispId 158 ties this property to the control member with that dispatch id, so changing
        /// the number points the wrapper at a different member. Hidden serialization keeps the
        /// Windows Forms designer from writing this value into form initialization code, so any
        /// value must be assigned in code at run time rather than saved through the designer.
        /// </summary>
        [DispId(158)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAWriter
        {
            // The null test comes first because dereferencing a null ocx would raise a bare
            // NullReferenceException, while the AxHost exception reports which member failed and
            // how it was used.
            get
            {
                if ((this.ocx == null))
                {
                    // The member name is a string literal, so renaming the property leaves the old
                    // name in the exception message unless this literal is changed too.
                    throw new AxHost.InvalidActiveXStateException("WMAWriter", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // There is no backing field, so two reads in a row make two separate calls into
                // the control.
                return this.ocx.WMAWriter;
            }
            // Whatever the caller assigns, including null or an empty string, goes to the control
            // untouched; whether it is accepted is decided there, not here.
            set
            {
                if ((this.ocx == null))
                {
                    // PropertySet rather than PropertyGet lets a caller tell from the exception
                    // that the failure happened on assignment.
                    throw new AxHost.InvalidActiveXStateException("WMAWriter", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAWriter = value;
            }
        }
        
        /// <summary>
        /// Same guarded pattern as WMAWriter; DispId 159 must stay distinct from every other id in
        /// this list, since two members sharing an id would both reach the same control member.
        /// </summary>
        [DispId(159)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAAuthorURL
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAAuthorURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAAuthorURL;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAAuthorURL", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAAuthorURL = value;
            }
        }
        
        /// <summary>
        /// The value is a string and nothing here parses it: an int 120 must become "120" (for
        /// example through ToString()) before assignment, and the getter returns text the caller
        /// has to parse itself.
        /// </summary>
        [DispId(160)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMABeatsPerMinute
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMABeatsPerMinute", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMABeatsPerMinute;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMABeatsPerMinute", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMABeatsPerMinute = value;
            }
        }
        
        [DispId(161)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAEncodedBy
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAEncodedBy", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAEncodedBy;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAEncodedBy", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAEncodedBy = value;
            }
        }
        
        /// <summary>
        /// The settings are read and written as one opaque string; this wrapper neither splits nor
        /// validates it.
        /// </summary>
        [DispId(162)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAEncodingSettings
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAEncodingSettings", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAEncodingSettings;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAEncodingSettings", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAEncodingSettings = value;
            }
        }
        
        [DispId(163)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAInitialKey
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAInitialKey", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAInitialKey;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAInitialKey", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAInitialKey = value;
            }
        }
        
        [DispId(164)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAMood
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAMood", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAMood;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAMood", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAMood = value;
            }
        }
        
        [DispId(165)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAPartOfSet
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPartOfSet", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAPartOfSet;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPartOfSet", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAPartOfSet = value;
            }
        }
        
        [DispId(166)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAPeriod
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPeriod", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAPeriod;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPeriod", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAPeriod = value;
            }
        }
        
        [DispId(167)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAPromotionURL
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPromotionURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAPromotionURL;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAPromotionURL", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAPromotionURL = value;
            }
        }
        
        [DispId(168)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAUserWebURL
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAUserWebURL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAUserWebURL;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAUserWebURL", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAUserWebURL = value;
            }
        }
        
        [DispId(169)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAContentGroupDescription
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAContentGroupDescription", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAContentGroupDescription;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAContentGroupDescription", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAContentGroupDescription = value;
            }
        }
        
        /// <summary>
        /// DispId 170 is the last WMA-named property; 171 onward are taken by the MPEG and ID3V2
        /// properties below, so a new property needs an id not already used in this list.
        /// </summary>
        [DispId(170)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAISRC
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAISRC", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAISRC;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMAISRC", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAISRC = value;
            }
        }
        
        /// <summary>
        /// Unlike the surrounding string properties this one is a short, not a bool; any value from
        /// -32768 to 32767 is passed through, and the wrapper gives no meaning to particular
        /// numbers.
        /// </summary>
        [DispId(171)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short MPEGAnalyzeAllFrames
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MPEGAnalyzeAllFrames", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MPEGAnalyzeAllFrames;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MPEGAnalyzeAllFrames", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MPEGAnalyzeAllFrames = value;
            }
        }
        
        /// <summary>
        /// Int here means a signed 32-bit value, so counts above 2147483647 cannot be held on this
        /// side; there is no clamping or overflow check in either direction.
        /// </summary>
        [DispId(172)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ID3V2PlayCounter
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2PlayCounter", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2PlayCounter;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2PlayCounter", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2PlayCounter = value;
            }
        }
        
        /// <summary>
        /// The year is typed as string, so a four-digit year and arbitrary text alike reach the
        /// control; nothing here checks that it is numeric.
        /// </summary>
        [DispId(173)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2OriginalReleaseYear
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2OriginalReleaseYear", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2OriginalReleaseYear;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2OriginalReleaseYear", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2OriginalReleaseYear = value;
            }
        }
        
        /// <summary>
        /// DispId 174 is the highest id in this list; like the year above, the value is free-form
        /// text with no format enforced by the wrapper.
        /// </summary>
        [DispId(174)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2RecordingDate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2RecordingDate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2RecordingDate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ID3V2RecordingDate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2RecordingDate = value;
            }
        }
        
        /// <summary>
        /// Methods, unlike the properties above, have no DispId attribute and report
        /// ActiveXInvokeKind.MethodInvoke in their exception. The short index can be anything from
        /// -32768 to 32767, and how an out-of-range value is treated depends on the control.
        /// </summary>
        public virtual string ID3V2GetUserText(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserText(index);
        }
        
        /// <summary>
        /// This parameterless sibling of ID3V2GetUserText returns the control's short without
        /// interpretation; no link between its result and valid indexes is enforced in this
        /// wrapper.
        /// </summary>
        public virtual short ID3V2GetUserTexts()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserTexts", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserTexts();
        }
        
        /// <summary>
        /// All three arguments go through in the order received; description and text are both
        /// strings, so swapping them at a call site compiles and sends each value into the other
        /// slot.
        /// </summary>
        public virtual short ID3V2SetUserURL(short index, string description, string text)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetUserURL", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetUserURL(index, description, text);
        }
        
        /// <summary>
        /// Shares the index parameter with ID3V2GetUserURL below, so a caller reading one entry's
        /// description and URL passes the same short to both methods.
        /// </summary>
        public virtual string ID3V2GetUserURLDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserURLDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserURLDescription(index);
        }
        
        public virtual string ID3V2GetUserURL(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserURL", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserURL(index);
        }
        
        /// <summary>
        /// Returns the control's short as is; like ID3V2GetUserTexts it takes no argument, so it
        /// cannot be narrowed to a single entry.
        /// </summary>
        public virtual short ID3V2GetUserURLs()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetUserURLs", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetUserURLs();
        }
        
        /// <summary>
        /// Any change to the file named by fileName is made by the control, never by this wrapper;
        /// a null, empty or nonexistent path is passed on as given and the short result is not
        /// interpreted.
        /// </summary>
        public virtual short ID3V2RemoveTagFromFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2RemoveTagFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2RemoveTagFromFile(fileName);
        }
        
        /// <summary>
        /// The wrapper holds no list of pending edits, so what gets written depends entirely on the
        /// control's own state at the moment of the call.
        /// </summary>
        public virtual short ID3V2SaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SaveChangesToFile(fileName);
        }
        
        /// <summary>
        /// The APE save keeps the same signature as the ID3V2 one, one string in and a short out,
        /// so callers can treat the save methods alike; the result is still the control's raw
        /// value.
        /// </summary>
        public virtual short APESaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APESaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APESaveChangesToFile(fileName);
        }
        
        /// <summary>
        /// The parameter is named number rather than index, but it is a short forwarded as is,
        /// exactly like the index arguments elsewhere.
        /// </summary>
        public virtual string ID3V1GetGenreItem(short number)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1GetGenreItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1GetGenreItem(number);
        }
        
        public virtual short ID3V1GetGenres()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V1GetGenres", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V1GetGenres();
        }
        
        /// <summary>
        /// The wrapper returns only the control's short and keeps nothing from the call, so no
        /// result of the analysis is stored on this object.
        /// </summary>
        public virtual short AUDIOAnalyzeFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOAnalyzeFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOAnalyzeFile(fileName);
        }
        
        public virtual short AUDIOSaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AUDIOSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOSaveChangesToFile(fileName);
        }
        
        /// <summary>
        /// Even this version query goes through the ocx check, so it throws until the control
        /// instance exists instead of returning an empty or default string.
        /// </summary>
        public virtual string GetAudioGenieVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAudioGenieVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetAudioGenieVersion();
        }
        
        /// <summary>
        /// WMA counterpart of the save calls; argument and result pass through unchanged as with
        /// the ID3V2, APE and AUDIO save methods.
        /// </summary>
        public virtual short WMASaveChangesToFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMASaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMASaveChangesToFile(fileName);
        }
        
        /// <summary>
        /// Begins the sync-lyric group: text, description, language, time format and content type
        /// are each fetched by a separate call taking the same short index, so reading one entry in
        /// full takes five calls into the control.
        /// </summary>
        public virtual string ID3V2GetSyncLyric(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyric(index);
        }
        
        public virtual short ID3V2GetSyncLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyrics();
        }
        
        public virtual string ID3V2GetSyncLyricDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyricDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyricDescription(index);
        }
        
        public virtual string ID3V2GetSyncLyricLanguage(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyricLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyricLanguage(index);
        }
        
        public virtual short ID3V2GetSyncLyricTimeFormat(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyricTimeFormat", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyricTimeFormat(index);
        }
        
        public virtual short ID3V2GetSyncLyricContentType(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetSyncLyricContentType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetSyncLyricContentType(index);
        }
        
        /// <summary>
        /// Returns void, so unlike ID3V2DeletePicture there is no short result to inspect; this
        /// wrapper adds no check beyond the ocx test.
        /// </summary>
        public virtual void ID3V2DeleteSyncLyrics()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeleteSyncLyrics", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeleteSyncLyrics();
        }
        
        /// <summary>
        /// Six arguments are forwarded in order; contentType and timeStampFormat are adjacent
        /// shorts, so swapping them compiles and sends each value to the other slot. The getters
        /// are declared as TimeFormat then ContentType, the opposite order to these parameters.
        /// </summary>
        public virtual short ID3V2SetSyncLyric(short index, string language, string description, string text, short contentType, short timeStampFormat)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetSyncLyric", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetSyncLyric(index, language, description, text, contentType, timeStampFormat);
        }
        
        /// <summary>
        /// Starts the picture group; like the other parameterless getters it forwards straight to
        /// the control and returns its short unchanged.
        /// </summary>
        public virtual short ID3V2GetPictures()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPictures", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPictures();
        }
        
        public virtual string ID3V2GetPictureDescription(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPictureDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPictureDescription(index);
        }
        
        public virtual short ID3V2GetPictureType(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPictureType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPictureType(index);
        }
        
        /// <summary>
        /// Besides the index this takes a fileName, so any output is handled by the control using
        /// that path; the wrapper returns only the short and neither opens nor writes the file.
        /// </summary>
        public virtual short ID3V2GetPicture(short index, string fileName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPicture(index, fileName);
        }
        
        public virtual string ID3V2GetPictureMime(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPictureMime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPictureMime(index);
        }
        
        /// <summary>
        /// Two delete forms exist: this one takes no index and returns void, while
        /// ID3V2DeletePicture takes an index and returns a short from the control.
        /// </summary>
        public virtual void ID3V2DeletePictures()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeletePictures", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ID3V2DeletePictures();
        }
        
        public virtual short ID3V2DeletePicture(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2DeletePicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2DeletePicture(index);
        }
        
        /// <summary>
        /// The argument order differs from the other Set methods: fileName and description come
        /// before index. index, pictureType and asLink are three adjacent shorts, so any mix-up
        /// among them compiles and is passed on unnoticed.
        /// </summary>
        public virtual short ID3V2SetPicture(string fileName, string description, short index, short pictureType, short asLink)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetPicture(fileName, description, index, pictureType, asLink);
        }
        
        /// <summary>
        /// The keys come back as a single string; the wrapper does no splitting or parsing before
        /// returning it.
        /// </summary>
        public virtual string APEGetItemKeys()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("APEGetItemKeys", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.APEGetItemKeys();
        }
        
        /// <summary>
        /// C# has no named indexed properties, so the keyed item is exposed as a get_/set_ method
        /// pair taking itemKey; the exception therefore uses MethodInvoke even though the member
        /// reads a value.
        /// </summary>
        public virtual string get_APEUserItem(string itemKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_APEUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_APEUserItem(itemKey);
        }
        
        /// <summary>
        /// param0 is the value stored under itemKey; both strings go to the control in that order,
        /// and the method returns nothing to confirm the write.
        /// </summary>
        public virtual void set_APEUserItem(string itemKey, string param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_APEUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_APEUserItem(itemKey, param0);
        }
        
        /// <summary>
        /// WAVGetFormat and WAVGetFormatID return a string and a short respectively, each a
        /// separate call into the control with no cross-check between the two results.
        /// </summary>
        public virtual string WAVGetFormat()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetFormat", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetFormat();
        }
        
        public virtual short WAVGetFormatID()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WAVGetFormatID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WAVGetFormatID();
        }
        
        /// <summary>
        /// The OGG and FLAC key lists follow the APE shape: one string from the control, returned
        /// unchanged.
        /// </summary>
        public virtual string OGGGetItemKeys()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OGGGetItemKeys", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OGGGetItemKeys();
        }
        
        public virtual string FLACGetItemKeys()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("FLACGetItemKeys", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetItemKeys();
        }
        
        /// <summary>
        /// Same get_/set_ pair pattern as the APE item; there is no check that itemKey appears in
        /// the string from OGGGetItemKeys.
        /// </summary>
        public virtual string get_OGGUserItem(string itemKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_OGGUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_OGGUserItem(itemKey);
        }
        
        public virtual void set_OGGUserItem(string itemKey, string param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_OGGUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_OGGUserItem(itemKey, param0);
        }
        
        /// <summary>
        /// FLAC version of the keyed pair; the string key is forwarded as is, so any matching of
        /// key spelling or casing is done by the control.
        /// </summary>
        public virtual string get_FLACUserItem(string itemKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_FLACUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_FLACUserItem(itemKey);
        }
        
        public virtual void set_FLACUserItem(string itemKey, string param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_FLACUserItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_FLACUserItem(itemKey, param0);
        }
        
        /// <summary>
        /// rating is a short but counter is an int, matching the return types of
        /// ID3V2GetPopularimeterRating and ID3V2GetPopularimeterCounter; index, email, rating and
        /// counter are forwarded in that order.
        /// </summary>
        public virtual short ID3V2SetPopularimeter(short index, string email, short rating, int counter)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2SetPopularimeter", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2SetPopularimeter(index, email, rating, counter);
        }
        
        public virtual short ID3V2GetPopularimeters()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPopularimeters", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPopularimeters();
        }
        
        /// <summary>
        /// Email, rating and counter for one entry are three separate calls with the same short
        /// index; the wrapper does not read them together, so they reflect the control's state at
        /// three moments.
        /// </summary>
        public virtual string ID3V2GetPopularimeterEmail(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPopularimeterEmail", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPopularimeterEmail(index);
        }
        
        public virtual short ID3V2GetPopularimeterRating(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPopularimeterRating", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPopularimeterRating(index);
        }
        
        /// <summary>
        /// Returns int, the only per-entry getter here wider than short, so storing its result in a
        /// short would narrow it.
        /// </summary>
        public virtual int ID3V2GetPopularimeterCounter(short index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ID3V2GetPopularimeterCounter", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ID3V2GetPopularimeterCounter(index);
        }
    }
}
