#pragma warning disable 1591

namespace AxAUDIOGENIELib {
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    
    
    public partial class AxAudioGenie : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Hidden serialization stops the Windows Forms designer from writing an assignment to this
        /// property into generated form code. A value typed in at design time is therefore not
        /// persisted and has to be assigned in code at run time. DispId 80 starts the consecutive
        /// block that ends at 117 with ID3V2RecordingTime, and each number in it is used by exactly
        /// one property.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(80)]
        public virtual string ID3V2Album {
            // Each read goes straight to the control, so two reads can return different text if
            // the control's state changed in between; nothing is kept in this wrapper.
            get {
                // This check applies whenever ocx is null. Without it, the dereference below would
                // surface as a plain NullReferenceException rather than the AxHost exception that
                // names the property.
                if ((this.ocx == null)) {
                    // The property name is a string literal rather than nameof, so renaming the
                    // property without editing the literal leaves the exception reporting the old
                    // name. PropertyGet marks the failure as a read.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Album", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Album;
            }
            // The value is forwarded unchanged: null, an empty string or text of any length
            // reaches the control exactly as given.
            set {
                // The setter repeats the check on its own because a get and a set are separate
                // calls. A successful read earlier says nothing about whether ocx is still
                // non-null at the time of a later write.
                if ((this.ocx == null)) {
                    // PropertySet marks the failure as a write, so a caller catching the exception
                    // can tell which direction failed from the same property name.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Album", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No try/catch surrounds this assignment, so anything the control's own setter
                // throws passes straight to the caller.
                this.ocx.ID3V2Album = value;
            }
        }
        
        /// <summary>
        /// This follows the same pattern as ID3V2Album, using DispId 81. The number immediately
        /// follows the previous property's 80, and the block stays gapless through 117.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        public virtual string ID3V2Artist {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Artist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Artist;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Artist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Artist = value;
            }
        }
        
        /// <summary>
        /// The URL is carried as plain text, and this wrapper does no Uri parsing or format check.
        /// A malformed string such as "not a url" passes through the setter unchanged, and the
        /// getter returns whatever text the control holds.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(82)]
        public virtual string ID3V2ArtistURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2ArtistURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2ArtistURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2ArtistURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2ArtistURL = value;
            }
        }
        
        /// <summary>
        /// The attribute order is reversed compared with the properties above. In C# the order of
        /// attributes on a member has no effect, so this declaration behaves exactly like the
        /// others.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2AudiofileURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2AudiofileURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2AudiofileURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2AudiofileURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2AudiofileURL = value;
            }
        }
        
        /// <summary>
        /// The property is virtual, so a derived class can override it. An override that does not
        /// call the base accessor also bypasses the null check and the InvalidActiveXStateException
        /// that goes with it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2AudiosourceURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2AudiosourceURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2AudiosourceURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2AudiosourceURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2AudiosourceURL = value;
            }
        }
        
        /// <summary>
        /// Although the name suggests a number, the type is string. Setting "120" passes those
        /// three characters to the control, and "abc" passes just as freely, because nothing here
        /// parses or range-checks the value. A caller that needs an integer must parse the returned
        /// text itself.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(85)]
        public virtual string ID3V2BeatsPerMinute {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2BeatsPerMinute", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2BeatsPerMinute;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2BeatsPerMinute", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2BeatsPerMinute = value;
            }
        }
        
        /// <summary>
        /// The getter does not tell null and empty apart or replace one with the other. Whatever
        /// the control returns, including null, reaches the caller as is.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(86)]
        public virtual string ID3V2Category {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Category", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Category;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Category", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Category = value;
            }
        }
        
        /// <summary>
        /// With DispId 87 this is the eighth property in the block. As with every member here, its
        /// getter and setter each guard ocx separately before touching the control.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(87)]
        public virtual string ID3V2CommercialURL {
            // A read fails with the get-kind exception whenever ocx is null, even if a value was
            // assigned earlier while the control was available, because the wrapper keeps no copy.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2CommercialURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2CommercialURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2CommercialURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2CommercialURL = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 88. Hidden serialization means that a form which sets
        /// this property in the designer still shows an empty value after reload unless code
        /// assigns it again.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(88)]
        public virtual string ID3V2Composer {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Composer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Composer;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Composer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Composer = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 89, and both accessors use the same literal name in
        /// their exception, so any rename has to touch both literals.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(89)]
        public virtual string ID3V2Conductor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Conductor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Conductor;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Conductor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Conductor = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 90. Assigning the same text twice simply forwards it
        /// twice to the control; the wrapper does not compare it with the current value first.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        public virtual string ID3V2Copyright {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Copyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Copyright;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Copyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Copyright = value;
            }
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2CopyrightURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2CopyrightURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2CopyrightURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2CopyrightURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2CopyrightURL = value;
            }
        }
        
        /// <summary>
        /// The value is a string, not a DateTime. No culture-specific parsing or formatting happens
        /// here, so "2001" and "01/02/2001" both reach the control exactly as written, and a caller
        /// wanting a date must convert the returned text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Date {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Date", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Date;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Date", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Date = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 93. Any exception the control raises while reading or
        /// writing is not wrapped, so callers see the control's own error rather than
        /// InvalidActiveXStateException.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(93)]
        public virtual string ID3V2Encoder {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Encoder", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Encoder;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Encoder", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Encoder = value;
            }
        }
        
        /// <summary>
        /// The settings arrive as one opaque string. This class neither splits nor validates them,
        /// so any structure inside the text is the control's concern.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(94)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2EncodingSettings {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2EncodingSettings", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2EncodingSettings;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2EncodingSettings", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2EncodingSettings = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 95. Only a null ocx produces the AxHost exception; a
        /// null or empty value does not trigger any check here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        public virtual string ID3V2FileOwner {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2FileOwner", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2FileOwner;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2FileOwner", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2FileOwner = value;
            }
        }
        
        /// <summary>
        /// The file type is plain text, and the wrapper does not map it to any enumeration. An
        /// unexpected value goes through untouched in both directions.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(96)]
        public virtual string ID3V2FileType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2FileType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2FileType;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2FileType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2FileType = value;
            }
        }
        
        /// <summary>
        /// The genre is typed as string, so it is not an index into any list in this class.
        /// Whatever text is set is handed to the control, and whatever text the control holds is
        /// returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(97)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Genre {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Genre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Genre;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Genre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Genre = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 98. Like every property in this block, it is virtual
        /// and hidden from the designer's serializer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2InetRadioName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InetRadioName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2InetRadioName;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InetRadioName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2InetRadioName = value;
            }
        }
        
        /// <summary>
        /// DispId 99 is the last two-digit number in the block; the following property starts the
        /// three-digit range at 100. The ID values are plain integers, so the change in digits has
        /// no special meaning.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(99)]
        public virtual string ID3V2InetRadioOwner {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InetRadioOwner", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2InetRadioOwner;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InetRadioOwner", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2InetRadioOwner = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 100. No normalisation such as trimming or case change
        /// happens in either direction.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(100)]
        public virtual string ID3V2InitialKey {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InitialKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2InitialKey;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2InitialKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2InitialKey = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 101. Because the getter re-reads the control on each
        /// call, reading in a loop costs one control call per iteration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Interpreted {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Interpreted", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Interpreted;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Interpreted", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Interpreted = value;
            }
        }
        
        /// <summary>
        /// No length or character-set check is made here. A code of the wrong length or with
        /// unexpected characters is passed to the control, and any rejection must come from the
        /// control itself.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        public virtual string ID3V2ISRC {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2ISRC", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2ISRC;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2ISRC", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2ISRC = value;
            }
        }
        
        /// <summary>
        /// The language is carried as free text. This wrapper does not compare it against any code
        /// list, so "en", "eng" or an empty string are treated the same.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        public virtual string ID3V2Language {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Language;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Language = value;
            }
        }
        
        /// <summary>
        /// The length is a string, not a number or TimeSpan. No unit conversion happens here:
        /// setting "180000" forwards that text, and the caller must know what unit the control
        /// expects.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        public virtual string ID3V2Length {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Length", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Length;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Length", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Length = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 105. The setter assigns and returns without reading
        /// the value back, so it does not confirm what the control actually stored.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2MediaType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2MediaType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2MediaType;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2MediaType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2MediaType = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 106. Attribute order again puts DispId first, which
        /// has no effect on behaviour.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Orchestra {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Orchestra", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Orchestra;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Orchestra", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Orchestra = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 107, the first of four adjacent properties whose
        /// names begin with "Original"; each has its own number from 107 to 110.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2OriginalAlbum {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2OriginalAlbum;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2OriginalAlbum = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 108. The exception literal must match the property
        /// name exactly for error messages to point at the right member.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        public virtual string ID3V2OriginalArtist {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2OriginalArtist;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2OriginalArtist = value;
            }
        }
        
        /// <summary>
        /// Only the text of a filename is transferred. The wrapper opens, checks or resolves no
        /// file, so a path that does not exist is accepted as readily as one that does.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        public virtual string ID3V2OriginalFilename {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalFilename", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2OriginalFilename;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalFilename", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2OriginalFilename = value;
            }
        }
        
        /// <summary>
        /// The member name is kept exactly as the control exposes it, and the literals in both
        /// exceptions repeat that spelling.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        public virtual string ID3V2OriginalTextwriter {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalTextwriter", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2OriginalTextwriter;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2OriginalTextwriter", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2OriginalTextwriter = value;
            }
        }
        
        /// <summary>
        /// The value is a single string. For example, "1/2" is sent as those three characters; it
        /// is not split into a part and a total by this class.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(111)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2PartofSet {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PartofSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2PartofSet;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PartofSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2PartofSet = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 112. As with the other URL properties, the value is
        /// unchecked text in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(112)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2PaymentURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PaymentURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2PaymentURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PaymentURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2PaymentURL = value;
            }
        }
        
        /// <summary>
        /// Despite the name, the delay is a string with no numeric conversion. "500" and "five
        /// hundred" are both forwarded as given, and interpretation is left to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(113)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2PlaylistDelay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PlaylistDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2PlaylistDelay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PlaylistDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2PlaylistDelay = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 114. An override in a derived class could add caching
        /// or validation, but this base implementation has neither.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(114)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2Publisher {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Publisher", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2Publisher;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2Publisher", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2Publisher = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 115. It differs from ID3V2Publisher only in the
        /// member it forwards to and its dispatch number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(115)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2PublisherURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PublisherURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2PublisherURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2PublisherURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2PublisherURL = value;
            }
        }
        
        /// <summary>
        /// This is a pass-through with DispId 116, the second-to-last in the block. The same null
        /// guard and exception kinds apply as everywhere in this class.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(116)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V2RadiostationURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2RadiostationURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2RadiostationURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2RadiostationURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2RadiostationURL = value;
            }
        }
        
        /// <summary>
        /// DispId 117 closes the block that began at 80. Any further property added to this class
        /// needs a DispId outside 80 through 117, because each number here is already taken.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(117)]
        public virtual string ID3V2RecordingTime {
            // Like the other properties, this getter returns the control's text for the recording
            // time without converting it to a date or time type.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2RecordingTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V2RecordingTime;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V2RecordingTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V2RecordingTime = value;
            }
        }
    }
}
#pragma warning restore 1591
