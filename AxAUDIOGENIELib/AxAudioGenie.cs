/*
 * Forwards every property read and write on this Windows Forms AxHost to the member of the same
 * name on the ocx field, so a form can get and set the hosted ActiveX control's fields as ordinary
 * .NET properties. Each accessor checks ocx for null first and throws
 * InvalidActiveXStateException, passing the property name and whether a get or a set was
 * attempted. A call made while ocx is null therefore fails with that exception instead of a
 * NullReferenceException. The DispId on each property holds its COM dispatch number. Hiding each
 * property from designer serialization keeps its value out of generated form code.
 */
namespace AxAUDIOGENIELib
{
    using AUDIOGENIELib;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

    /// <summary>
    /// Class AxAudioGenie
    /// </summary>
    public partial class AxAudioGenie : AxHost
    {
        /// <summary>
        /// AUDIOTrack is a plain string pass-through with dispatch ID 129. Nothing here parses,
        /// trims or validates the value, so an empty or null string reaches the control unchanged.
        /// </summary>
        [DispId(129), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOTrack
        {
            // A read while ocx is null throws with ActiveXInvokeKind.PropertyGet, so the exception
            // tells a failed read apart from a failed write of the same property.
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOTrack", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOTrack; }
            // The null check comes before the assignment, so when ocx is null nothing is forwarded
            // and the value is simply lost with the exception.
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOTrack", ActiveXInvokeKind.PropertySet); } ocx.AUDIOTrack = value; }
        }
        
        /// <summary>
        /// AUDIOTitle, dispatch ID 124. Like every member here it is virtual, so a subclass can
        /// override it and still reach the control through base.AUDIOTitle.
        /// </summary>
        [DispId(124), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOTitle
        {
            // The property name is passed as a string literal rather than taken from the member.
            // If this property is renamed, the literal must be edited too or the exception will
            // name the old property.
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOTitle", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOTitle; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOTitle", ActiveXInvokeKind.PropertySet); } ocx.AUDIOTitle = value; }
        }
        
        /// <summary>
        /// AUDIOYear is typed string, not a number. A value such as "1999" or any other text goes
        /// to the control as given, with no conversion or range check on this side.
        /// </summary>
        [DispId(130), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOYear
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOYear", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOYear; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOYear", ActiveXInvokeKind.PropertySet); } ocx.AUDIOYear = value; }
        }
        
        /// <summary>
        /// AUDIOComment, dispatch ID 127. It is a straight string pass-through with the same null
        /// guard as its neighbours.
        /// </summary>
        [DispId(127), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOComment
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOComment", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOComment; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOComment", ActiveXInvokeKind.PropertySet); } ocx.AUDIOComment = value; }
        }
        
        /// <summary>
        /// AUDIOArtist, dispatch ID 125. Hidden serialization means a value set in the designer
        /// property grid is not written into InitializeComponent code.
        /// </summary>
        [DispId(125), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOArtist
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOArtist", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOArtist; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOArtist", ActiveXInvokeKind.PropertySet); } ocx.AUDIOArtist = value; }
        }
        
        /// <summary>
        /// AUDIOAlbum, dispatch ID 126. The declaration order of these AUDIO properties (129, 124,
        /// 130, 127, 125, 126, 128) does not follow their dispatch IDs. Reordering members here
        /// does not change which COM member each one reaches.
        /// </summary>
        [DispId(126), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOAlbum
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOAlbum", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOAlbum; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOAlbum", ActiveXInvokeKind.PropertySet); } ocx.AUDIOAlbum = value; }
        }
        
        /// <summary>
        /// AUDIOGenre is the text form of the genre, dispatch ID 128. ID3V1GenreID below is a
        /// separate numeric property, and nothing in this class keeps the two in step.
        /// </summary>
        [DispId(128), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string AUDIOGenre
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOGenre", ActiveXInvokeKind.PropertyGet); } return ocx.AUDIOGenre; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("AUDIOGenre", ActiveXInvokeKind.PropertySet); } ocx.AUDIOGenre = value; }
        }
        
        /// <summary>
        /// ID3V1GenreID is the only property in this class typed short rather than string. It can
        /// therefore carry only -32768 to 32767, and this wrapper does no narrower range check
        /// before forwarding.
        /// </summary>
        [DispId(131), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short ID3V1GenreID
        {
            // The short returned by the control is handed back as is. A caller that needs a genre
            // name must map the number itself, or read AUDIOGenre instead.
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V1GenreID", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V1GenreID; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V1GenreID", ActiveXInvokeKind.PropertySet); } ocx.ID3V1GenreID = value; }
        }
        
        /// <summary>
        /// FLACComment, dispatch ID 132. From here on the dispatch IDs rise by one per property
        /// through WMAToolVersion at 157.
        /// </summary>
        [DispId(132), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string FLACComment
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("FLACComment", ActiveXInvokeKind.PropertyGet); } return ocx.FLACComment; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("FLACComment", ActiveXInvokeKind.PropertySet); } ocx.FLACComment = value; }
        }
        
        /// <summary>
        /// FLACVendor, dispatch ID 133. It is a string pass-through guarded the same way as the
        /// rest.
        /// </summary>
        [DispId(133), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string FLACVendor
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("FLACVendor", ActiveXInvokeKind.PropertyGet); } return ocx.FLACVendor; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("FLACVendor", ActiveXInvokeKind.PropertySet); } ocx.FLACVendor = value; }
        }
        
        /// <summary>
        /// OGGVersion is a string with dispatch ID 134. Any version text is forwarded unparsed.
        /// </summary>
        [DispId(134), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGVersion
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGVersion", ActiveXInvokeKind.PropertyGet); } return ocx.OGGVersion; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGVersion", ActiveXInvokeKind.PropertySet); } ocx.OGGVersion = value; }
        }
        
        /// <summary>
        /// OGGCopyright, dispatch ID 135. WMACopyright further down is a separate property with its
        /// own dispatch ID, so setting one does not set the other through this class.
        /// </summary>
        [DispId(135), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGCopyright
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGCopyright", ActiveXInvokeKind.PropertyGet); } return ocx.OGGCopyright; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGCopyright", ActiveXInvokeKind.PropertySet); } ocx.OGGCopyright = value; }
        }
        
        /// <summary>
        /// OGGLicense, dispatch ID 136. It follows the same get and set pattern as the other
        /// properties.
        /// </summary>
        [DispId(136), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGLicense
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGLicense", ActiveXInvokeKind.PropertyGet); } return ocx.OGGLicense; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGLicense", ActiveXInvokeKind.PropertySet); } ocx.OGGLicense = value; }
        }
        
        /// <summary>
        /// OGGOrganization, dispatch ID 137.
        /// </summary>
        [DispId(137), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGOrganization
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGOrganization", ActiveXInvokeKind.PropertyGet); } return ocx.OGGOrganization; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGOrganization", ActiveXInvokeKind.PropertySet); } ocx.OGGOrganization = value; }
        }
        
        /// <summary>
        /// OGGLocation, dispatch ID 138.
        /// </summary>
        [DispId(138), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGLocation
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGLocation", ActiveXInvokeKind.PropertyGet); } return ocx.OGGLocation; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGLocation", ActiveXInvokeKind.PropertySet); } ocx.OGGLocation = value; }
        }
        
        /// <summary>
        /// OggContact uses mixed casing unlike its OGG neighbours. That exact name is used for the
        /// public property, the exception literal and the ocx member, so all three must change
        /// together if it is renamed.
        /// </summary>
        [DispId(139), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OggContact
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OggContact", ActiveXInvokeKind.PropertyGet); } return ocx.OggContact; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OggContact", ActiveXInvokeKind.PropertySet); } ocx.OggContact = value; }
        }
        
        /// <summary>
        /// OGGISRC, dispatch ID 140. The string goes through without any format check in this
        /// wrapper.
        /// </summary>
        [DispId(140), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string OGGISRC
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGISRC", ActiveXInvokeKind.PropertyGet); } return ocx.OGGISRC; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("OGGISRC", ActiveXInvokeKind.PropertySet); } ocx.OGGISRC = value; }
        }
        
        /// <summary>
        /// WMACopyright, dispatch ID 141, the first of the WMA string properties.
        /// </summary>
        [DispId(141), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMACopyright
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMACopyright", ActiveXInvokeKind.PropertyGet); } return ocx.WMACopyright; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMACopyright", ActiveXInvokeKind.PropertySet); } ocx.WMACopyright = value; }
        }
        
        /// <summary>
        /// WMARating is typed string, so a numeric rating has to be formatted by the caller before
        /// it is set.
        /// </summary>
        [DispId(142), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMARating
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMARating", ActiveXInvokeKind.PropertyGet); } return ocx.WMARating; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMARating", ActiveXInvokeKind.PropertySet); } ocx.WMARating = value; }
        }
        
        /// <summary>
        /// WMATrackNumber is a string, not an integer. Text such as "3" or "03" is passed through
        /// exactly as given, so any normalisation is up to the caller.
        /// </summary>
        [DispId(143), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMATrackNumber
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMATrackNumber", ActiveXInvokeKind.PropertyGet); } return ocx.WMATrackNumber; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMATrackNumber", ActiveXInvokeKind.PropertySet); } ocx.WMATrackNumber = value; }
        }
        
        /// <summary>
        /// WMAAlbumArtist, dispatch ID 144. It is distinct from AUDIOArtist, with no link between
        /// the two in this class.
        /// </summary>
        [DispId(144), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAAlbumArtist
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAAlbumArtist", ActiveXInvokeKind.PropertyGet); } return ocx.WMAAlbumArtist; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAAlbumArtist", ActiveXInvokeKind.PropertySet); } ocx.WMAAlbumArtist = value; }
        }
        
        /// <summary>
        /// WMACategory, dispatch ID 145.
        /// </summary>
        [DispId(145), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMACategory
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMACategory", ActiveXInvokeKind.PropertyGet); } return ocx.WMACategory; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMACategory", ActiveXInvokeKind.PropertySet); } ocx.WMACategory = value; }
        }
        
        /// <summary>
        /// WMAComposer, dispatch ID 146.
        /// </summary>
        [DispId(146), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAComposer
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAComposer", ActiveXInvokeKind.PropertyGet); } return ocx.WMAComposer; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAComposer", ActiveXInvokeKind.PropertySet); } ocx.WMAComposer = value; }
        }
        
        /// <summary>
        /// WMAConductor, dispatch ID 147.
        /// </summary>
        [DispId(147), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAConductor
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAConductor", ActiveXInvokeKind.PropertyGet); } return ocx.WMAConductor; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAConductor", ActiveXInvokeKind.PropertySet); } ocx.WMAConductor = value; }
        }
        
        /// <summary>
        /// WMAEncodingTime is exposed as a string. No date or time parsing happens here, so the
        /// text format is whatever the control accepts or returns.
        /// </summary>
        [DispId(148), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAEncodingTime
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAEncodingTime", ActiveXInvokeKind.PropertyGet); } return ocx.WMAEncodingTime; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAEncodingTime", ActiveXInvokeKind.PropertySet); } ocx.WMAEncodingTime = value; }
        }
        
        /// <summary>
        /// WMALanguage, dispatch ID 149. The string is passed through unchecked.
        /// </summary>
        [DispId(149), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMALanguage
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMALanguage", ActiveXInvokeKind.PropertyGet); } return ocx.WMALanguage; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMALanguage", ActiveXInvokeKind.PropertySet); } ocx.WMALanguage = value; }
        }
        
        /// <summary>
        /// WMALyrics may hold long multi-line text. This wrapper forwards the whole string in one
        /// call and does not split or limit it.
        /// </summary>
        [DispId(150), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMALyrics
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMALyrics", ActiveXInvokeKind.PropertyGet); } return ocx.WMALyrics; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMALyrics", ActiveXInvokeKind.PropertySet); } ocx.WMALyrics = value; }
        }
        
        /// <summary>
        /// WMAProvider, dispatch ID 151.
        /// </summary>
        [DispId(151), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAProvider
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAProvider", ActiveXInvokeKind.PropertyGet); } return ocx.WMAProvider; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAProvider", ActiveXInvokeKind.PropertySet); } ocx.WMAProvider = value; }
        }
        
        /// <summary>
        /// WMAPublisher, dispatch ID 152.
        /// </summary>
        [DispId(152), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAPublisher
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAPublisher", ActiveXInvokeKind.PropertyGet); } return ocx.WMAPublisher; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAPublisher", ActiveXInvokeKind.PropertySet); } ocx.WMAPublisher = value; }
        }
        
        /// <summary>
        /// WMADistributor, dispatch ID 153.
        /// </summary>
        [DispId(153), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMADistributor
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMADistributor", ActiveXInvokeKind.PropertyGet); } return ocx.WMADistributor; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMADistributor", ActiveXInvokeKind.PropertySet); } ocx.WMADistributor = value; }
        }
        
        /// <summary>
        /// WMAParentalRating is a free string with dispatch ID 154. No set of allowed values is
        /// enforced on this side.
        /// </summary>
        [DispId(154), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAParentalRating
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAParentalRating", ActiveXInvokeKind.PropertyGet); } return ocx.WMAParentalRating; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAParentalRating", ActiveXInvokeKind.PropertySet); } ocx.WMAParentalRating = value; }
        }
        
        /// <summary>
        /// WMAProducer, dispatch ID 155.
        /// </summary>
        [DispId(155), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAProducer
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAProducer", ActiveXInvokeKind.PropertyGet); } return ocx.WMAProducer; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAProducer", ActiveXInvokeKind.PropertySet); } ocx.WMAProducer = value; }
        }
        
        /// <summary>
        /// WMAToolName, dispatch ID 156. It is usually read together with WMAToolVersion, but each
        /// is fetched by its own separate call.
        /// </summary>
        [DispId(156), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAToolName
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAToolName", ActiveXInvokeKind.PropertyGet); } return ocx.WMAToolName; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAToolName", ActiveXInvokeKind.PropertySet); } ocx.WMAToolName = value; }
        }
        
        /// <summary>
        /// WMAToolVersion, dispatch ID 157, the highest dispatch ID in this class.
        /// </summary>
        [DispId(157), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMAToolVersion
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAToolVersion", ActiveXInvokeKind.PropertyGet); } return ocx.WMAToolVersion; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("WMAToolVersion", ActiveXInvokeKind.PropertySet); } ocx.WMAToolVersion = value; }
        }
        
        /// <summary>
        /// The ID3V2 properties take dispatch IDs 118 to 123, below the 124 to 157 used above.
        /// Their position at the end of the class has no bearing on dispatch, and a new property
        /// must not reuse any ID already taken here.
        /// </summary>
        [DispId(118), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Subtitle
        {
            // As elsewhere, the get path needs ocx to be non-null. Reading these properties before
            // the control is attached to ocx raises InvalidActiveXStateException instead of
            // returning an empty string.
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Subtitle", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2Subtitle; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Subtitle", ActiveXInvokeKind.PropertySet); } ocx.ID3V2Subtitle = value; }
        }
        
        /// <summary>
        /// ID3V2TextWriter, dispatch ID 119. It is a string pass-through.
        /// </summary>
        [DispId(119), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2TextWriter
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2TextWriter", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2TextWriter; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2TextWriter", ActiveXInvokeKind.PropertySet); } ocx.ID3V2TextWriter = value; }
        }
        
        /// <summary>
        /// ID3V2Time is a string. No time parsing or validation happens in this wrapper.
        /// </summary>
        [DispId(120), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Time
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Time", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2Time; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Time", ActiveXInvokeKind.PropertySet); } ocx.ID3V2Time = value; }
        }
        
        /// <summary>
        /// ID3V2Title is a separate property from AUDIOTitle (dispatch ID 121 versus 124). This
        /// class does not copy one into the other, so callers that want both set must set both.
        /// </summary>
        [DispId(121), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Title
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Title", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2Title; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Title", ActiveXInvokeKind.PropertySet); } ocx.ID3V2Title = value; }
        }
        
        /// <summary>
        /// ID3V2Track is a string, like AUDIOTrack and WMATrackNumber. Each of the three is
        /// forwarded on its own.
        /// </summary>
        [DispId(122), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Track
        {
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Track", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2Track; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Track", ActiveXInvokeKind.PropertySet); } ocx.ID3V2Track = value; }
        }
        
        /// <summary>
        /// ID3V2Year, dispatch ID 123. It is the last property and the top of the 118 to 123 ID3V2
        /// block.
        /// </summary>
        [DispId(123), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Year
        {
            // A set while ocx is null throws with ActiveXInvokeKind.PropertySet and forwards
            // nothing, the same as every other setter in this class.
            get { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Year", ActiveXInvokeKind.PropertyGet); } return ocx.ID3V2Year; }
            set { if ((ocx == null)) { throw new InvalidActiveXStateException("ID3V2Year", ActiveXInvokeKind.PropertySet); } ocx.ID3V2Year = value; }
        }
    }
}
