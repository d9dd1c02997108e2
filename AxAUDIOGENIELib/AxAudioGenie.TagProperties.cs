/*
 * Exposes forty string-valued tag fields of a hosted ActiveX control as .NET properties on a
 * Windows Forms AxHost wrapper, grouped by name prefix: ten OGG, six WMA, eight APE, seven ID3V1
 * and nine LYRICS. Each getter and setter first checks the ocx field. If ocx is null, it throws
 * InvalidActiveXStateException naming the property and whether the access was a read or a write.
 * Otherwise it forwards straight to the same-named member of ocx, with no caching, conversion or
 * validation. The DispId values run from 40 to 79 in declaration order, and every property is
 * hidden from designer serialization, so the Forms designer writes none of them into generated
 * code.
 */
namespace AxAUDIOGENIELib {


    public partial class AxAudioGenie : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// OGGAlbum
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        public virtual string OGGAlbum {
            // Nothing is cached in the wrapper, so each read asks ocx again and returns whatever
            // it reports at that moment.
            get {
                // The guard has to come before any use of ocx; without it a null ocx would surface
                // as a NullReferenceException instead of the AxHost-specific state error.
                if ((this.ocx == null)) {
                    // The first argument is the property name exactly as declared, and PropertyGet
                    // marks the failure as a read, so a handler can tell which member and which
                    // direction failed.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The string comes back unchanged, so an empty or null result reaches the caller
                // as is.
                return this.ocx.OGGAlbum;
            }
            // The setter repeats the guard instead of relying on an earlier successful read,
            // because each access checks ocx on its own.
            set {
                if ((this.ocx == null)) {
                    // PropertySet lets the exception distinguish a failed write of OGGAlbum from a
                    // failed read of it.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No trimming or validation happens here; the value, including null or empty, goes
                // straight to ocx, and any rule on it belongs to the control.
                this.ocx.OGGAlbum = value;
            }
        }
        
        /// <summary>
        /// OGGArtist
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGArtist {
            // Same guard-then-forward shape as OGGAlbum. The property is virtual, so a subclass
            // can override this getter, and an override that never calls the base body also skips
            // this null check.
            get {
                // The check runs on every access rather than once, since the code treats ocx as
                // possibly null at any call.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGArtist;
            }
            // A write made while ocx is null never reaches the control, because the exception is
            // thrown before any assignment, so no partial state is left behind.
            set {
                if ((this.ocx == null)) {
                    // The name string here must match the property name for the error to point at
                    // the right member; it is a literal, so renaming the property does not update
                    // it.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGArtist = value;
            }
        }
        
        /// <summary>
        /// OGGComment
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        public virtual string OGGComment {
            // DispId 42 pairs this wrapper property with a dispatch member of the control; the
            // numbers are written out, so reordering declarations does not change them, but
            // editing one breaks that pairing.
            get {
                if ((this.ocx == null)) {
                    // A read attempted while the control is not attached fails here, before any
                    // interop call is made.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGComment;
            }
            // The assignment is a direct, synchronous property set on ocx, so the control has
            // received the value by the time the setter returns.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGComment = value;
            }
        }
        
        /// <summary>
        /// OGGDate
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGDate {
            // The date is typed as a string, not a DateTime, so no parsing happens here and
            // callers get the text exactly as ocx returns it.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGDate;
            }
            // Any text is accepted. No date format is checked before forwarding, so a malformed
            // value is passed through to the control unchanged.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Because the value is forwarded untouched, an empty string and null are both
                // handed to ocx as given.
                this.ocx.OGGDate = value;
            }
        }
        
        /// <summary>
        /// OGGDescription
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(44)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGDescription {
            // Hidden designer serialization means a description entered at design time is not
            // stored in the form's generated code; it has to be assigned in code at run time.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGDescription;
            }
            // Unlike a field-backed property, this setter keeps no copy; once ocx is gone the
            // value cannot be read back through the wrapper either.
            set {
                if ((this.ocx == null)) {
                    // Throwing instead of silently ignoring the write means a lost assignment is
                    // always reported to the caller.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGDescription = value;
            }
        }
        
        /// <summary>
        /// OGGGenre
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGGenre {
            // Genre is plain text in this wrapper. Nothing here maps numeric genre codes or checks
            // the value against a list.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The returned string is whatever ocx reports, so two consecutive reads agree only
                // if the control's value did not change between them.
                return this.ocx.OGGGenre;
            }
            // Setting a genre uses the same guard as every other setter in this group; the only
            // per-property difference is the name passed to the exception.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGGenre = value;
            }
        }
        
        /// <summary>
        /// OGGPerformer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGPerformer {
            // DispId 46 follows OGGGenre's 45. The OGG group holds ids 40 through 49, and the WMA
            // group starts at 50.
            get {
                if ((this.ocx == null)) {
                    // PropertyGet is passed for reads in every getter here, so an exception's
                    // invoke kind alone shows that a read failed.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGPerformer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGPerformer;
            }
            // Virtual like its neighbours: a subclass can add checks before calling base, and the
            // null guard then still applies.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGPerformer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is sent as a .NET string and the interop layer marshals it for the
                // control; no encoding is chosen here.
                this.ocx.OGGPerformer = value;
            }
        }
        
        /// <summary>
        /// OGGTitle
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(47)]
        public virtual string OGGTitle {
            // Title reads go through the same guard. A form that reads this before the control
            // exists gets the state exception, not an empty string.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // No default is substituted when the control holds no title; the caller sees
                // exactly what ocx returns.
                return this.ocx.OGGTitle;
            }
            // Writes to the title are checked independently of reads, so a setter may fail even
            // where an earlier getter succeeded, if ocx has become null in between.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGTitle = value;
            }
        }
        
        /// <summary>
        /// OGGTrack
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(48)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGTrack {
            // Track is exposed as a string, so a value such as "3" or "3/12" passes through
            // without numeric parsing or range checks.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGTrack", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // No conversion to an integer happens, so callers needing a number must parse the
                // returned text themselves.
                return this.ocx.OGGTrack;
            }
            // Because the type is string, out-of-range track numbers are not rejected here;
            // whatever text is assigned is forwarded.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGTrack", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The assignment reaches the control only after the guard above has passed.
                this.ocx.OGGTrack = value;
            }
        }
        
        /// <summary>
        /// OGGVendor
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string OGGVendor {
            // OGGVendor closes the OGG group at DispId 49; like the other OGG properties it only
            // reads through ocx and keeps no state of its own.
            get {
                if ((this.ocx == null)) {
                    // The literal "OGGVendor" identifies the member in the exception message; a
                    // mismatched literal would mislead whoever reads the error.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGVendor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OGGVendor;
            }
            // Writes follow the same order as every setter: guard, then forward, so a null ocx is
            // reported before the value is used.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OGGVendor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OGGVendor = value;
            }
        }
        
        /// <summary>
        /// WMAAlbum
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMAAlbum {
            // WMAAlbum opens the WMA group at DispId 50. Its six properties cover ids 50 through
            // 55, and the group has no track or performer member.
            get {
                // The same null test guards the WMA members; no group-specific state is consulted.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The getter performs a single call on ocx, so its cost and any failure come
                // entirely from the control.
                return this.ocx.WMAAlbum;
            }
            // Setting the album forwards to ocx in one step; there is no batching, so each tag
            // property write is its own call.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // If the control raises an error during the write, it propagates to the caller,
                // because nothing here catches it.
                this.ocx.WMAAlbum = value;
            }
        }
        
        /// <summary>
        /// WMAArtist
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMAArtist {
            // DispId 51. Reading the artist has no side effect in this wrapper beyond the call to
            // ocx.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Whatever the control returns, including an empty string when no artist is set,
                // is passed straight back.
                return this.ocx.WMAArtist;
            }
            // Same setter shape as WMAAlbum; only the exception name and the target member differ.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAArtist = value;
            }
        }
        
        /// <summary>
        /// WMAComment
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMAComment {
            // Comments are plain strings here; no length limit is applied before or after the call
            // to ocx.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMAComment;
            }
            // Long comment text is forwarded whole, because the setter does no truncation.
            set {
                if ((this.ocx == null)) {
                    // The exception names WMAComment so that failures are not confused with the
                    // OGG, APE or ID3V1 comment properties, which share the same shape.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAComment = value;
            }
        }
        
        /// <summary>
        /// WMAGenre
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        public virtual string WMAGenre {
            // WMAGenre at DispId 53 sits between WMAComment and WMATitle; the WMA group has no
            // date member, and its year is held by WMAYear.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The genre text comes back as held by ocx, with no lookup or normalisation here.
                return this.ocx.WMAGenre;
            }
            // Assigning a genre forwards any string; values outside a known list are not filtered
            // in this wrapper.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAGenre = value;
            }
        }
        
        /// <summary>
        /// WMATitle
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        public virtual string WMATitle {
            // Hidden from designer serialization like every property in this group, so a title is
            // never persisted with the form.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMATitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The getter returns the control's current title; no copy is kept on the wrapper,
                // so the read cannot go stale.
                return this.ocx.WMATitle;
            }
            // The setter checks ocx before assigning; a write attempted while the control is
            // detached is reported instead of lost.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMATitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMATitle = value;
            }
        }
        
        /// <summary>
        /// WMAYear
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMAYear {
            // WMAYear ends the WMA group at DispId 55. The year is a string, so values like "1999"
            // or "" pass through without numeric checks.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAYear", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Callers needing a numeric year must parse the returned text; an empty result
                // would fail int.Parse, so parsing should allow for it.
                return this.ocx.WMAYear;
            }
            // Any string is forwarded as the year, including non-numeric text, since no validation
            // happens here.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMAYear", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMAYear = value;
            }
        }
        
        /// <summary>
        /// APEAlbum
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        public virtual string APEAlbum {
            get {
                // The APE group uses the identical guard, so the state error looks the same
                // whichever tag family is accessed.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APEAlbum;
            }
            // Writes go directly to ocx; the wrapper adds no undo or change tracking.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APEAlbum = value;
            }
        }
        
        /// <summary>
        /// APEArtist
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        public virtual string APEArtist {
            // DispId 57. The artist string is returned exactly as ocx reports it.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APEArtist;
            }
            // The setter's guard differs from the getter's only in the invoke kind passed to the
            // exception.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APEArtist = value;
            }
        }
        
        /// <summary>
        /// APEComment
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string APEComment {
            // Note the attribute order differs from some neighbours here; attribute order has no
            // effect, and only the DispId value, 58, matters.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APEComment;
            }
            // As elsewhere, null and empty strings are forwarded untouched, so their meaning is
            // decided by the control.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEComment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APEComment = value;
            }
        }
        
        /// <summary>
        /// APECopyright
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        public virtual string APECopyright {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APECopyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APECopyright;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APECopyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APECopyright = value;
            }
        }
        
        /// <summary>
        /// APEGenre
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string APEGenre {
            // DispId 60. Genre is free text in the APE group too; this wrapper maps no codes.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APEGenre;
            }
            // Same guard-then-assign order; reversing it would let a null ocx raise a
            // NullReferenceException instead.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APEGenre = value;
            }
        }
        
        /// <summary>
        /// APETitle
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string APETitle {
            // DispId 61. The title read involves a single call on ocx, with no fallback to another
            // tag family when it is empty.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APETitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APETitle;
            }
            // Assigning the APE title touches only APETitle; no other family's title is updated by
            // this wrapper.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APETitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APETitle = value;
            }
        }
        
        /// <summary>
        /// APETrack
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        public virtual string APETrack {
            // DispId 62. Track is a string, so "7" and "07" reach the caller as different values;
            // nothing here normalises them.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APETrack", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APETrack;
            }
            // Any text is accepted as a track value; range and format checks are not done in this
            // setter.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APETrack", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APETrack = value;
            }
        }
        
        /// <summary>
        /// APEYear
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        public virtual string APEYear {
            // APEYear closes the APE group at DispId 63; the next id, 64, starts the ID3V1 group.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEYear", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.APEYear;
            }
            // The year is forwarded as text, so an empty string or non-numeric input is not
            // rejected here.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("APEYear", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.APEYear = value;
            }
        }
        
        /// <summary>
        /// ID3V1Genre
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(64)]
        public virtual string ID3V1Genre {
            // ID3V1Genre opens the ID3V1 group at DispId 64. Unlike the other groups, genre is
            // declared first; the order here affects nothing, since ids are explicit.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Genre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Genre comes back as a string; any numeric-to-name mapping happens in the
                // control, not here.
                return this.ocx.ID3V1Genre;
            }
            // The setter does not restrict the genre to a fixed list; whatever string is assigned
            // is forwarded.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Genre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Genre = value;
            }
        }
        
        /// <summary>
        /// ID3V1Album
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(65)]
        public virtual string ID3V1Album {
            // DispId 65. Album text is returned unchanged; no length is imposed by this wrapper.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Album", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Album;
            }
            // Long album names are passed whole, with no truncation in this setter.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Album", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Album = value;
            }
        }
        
        /// <summary>
        /// ID3V1Artist
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(66)]
        public virtual string ID3V1Artist {
            // DispId 66. The same guard makes a read of the artist fail fast when ocx is null.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Artist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Artist;
            }
            // The artist is written straight through; the wrapper neither trims nor pads it.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Artist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Artist = value;
            }
        }
        
        /// <summary>
        /// ID3V1Comment
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(67)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V1Comment {
            // DispId 67. The comment property behaves like its OGG, WMA and APE counterparts but
            // targets a separate member of ocx.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Comment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Comment;
            }
            // Writing this comment leaves the other families' comments untouched, since the setter
            // assigns only ID3V1Comment.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Comment", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Comment = value;
            }
        }
        
        /// <summary>
        /// ID3V1Title
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(68)]
        public virtual string ID3V1Title {
            // DispId 68. The title string is returned as ocx holds it.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Title", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Title;
            }
            // The setter forwards any string to ocx; length limits, if any, are applied by the
            // control.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Title", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Title = value;
            }
        }
        
        /// <summary>
        /// ID3V1Track
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(69)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V1Track {
            // DispId 69. Track is text here too, so no integer conversion or bounds check happens
            // on read.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Track", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Track;
            }
            // Any string is forwarded as the track, including values that are not numbers.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Track", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Track = value;
            }
        }
        
        /// <summary>
        /// ID3V1Year
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ID3V1Year {
            // ID3V1Year closes the ID3V1 group at DispId 70; its seven members span ids 64 through
            // 70.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Year", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ID3V1Year;
            }
            // The year is forwarded without parsing, so a value like "99" is passed as given
            // rather than expanded.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ID3V1Year", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ID3V1Year = value;
            }
        }
        
        /// <summary>
        /// LYRICSAlbum
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        public virtual string LYRICSAlbum {
            // LYRICSAlbum opens the LYRICS group at DispId 71. Its nine properties run through id
            // 79, the last id in this file.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSAlbum;
            }
            // Same guard-then-forward setter; only the literal name and the target member change.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSAlbum", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSAlbum = value;
            }
        }
        
        /// <summary>
        /// LYRICSArtist
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        public virtual string LYRICSArtist {
            // DispId 72. The artist is returned straight from ocx.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSArtist;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSArtist", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSArtist = value;
            }
        }
        
        /// <summary>
        /// LYRICSAuthor
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        public virtual string LYRICSAuthor {
            // DispId 73. LYRICSAuthor has no counterpart in the other groups, but its read path is
            // identical.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSAuthor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSAuthor;
            }
            // The author string is forwarded unchanged; empty or null values are passed as given.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSAuthor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSAuthor = value;
            }
        }
        
        /// <summary>
        /// LYRICSGenre
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        public virtual string LYRICSGenre {
            // DispId 74. Genre is free text, as in every group here.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSGenre;
            }
            // No list or code check is applied before the genre reaches ocx.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSGenre", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSGenre = value;
            }
        }
        
        /// <summary>
        /// LYRICSImageLink
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        public virtual string LYRICSImageLink {
            // DispId 75. The value is a plain string; this getter neither fetches nor checks
            // anything it names.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSImageLink", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSImageLink;
            }
            // Any text is accepted and forwarded; no format check is applied to it here.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSImageLink", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSImageLink = value;
            }
        }
        
        /// <summary>
        /// LYRICSIndication
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        public virtual string LYRICSIndication {
            // DispId 76. The text is returned exactly as ocx reports it.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSIndication", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSIndication;
            }
            // Setting it forwards the string in one call, with no validation.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSIndication", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSIndication = value;
            }
        }
        
        /// <summary>
        /// LYRICSInformation
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        public virtual string LYRICSInformation {
            // DispId 77. Reads go to ocx each time; nothing is cached between calls.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSInformation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSInformation;
            }
            // The value may be long, and the setter forwards it whole.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSInformation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSInformation = value;
            }
        }
        
        /// <summary>
        /// LYRICSLyrics
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        public virtual string LYRICSLyrics {
            // DispId 78. Lyrics text can span several lines; it is returned as one string with no
            // splitting or line-ending changes.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSLyrics", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSLyrics;
            }
            // Multi-line lyrics are forwarded as a single string, with line breaks kept exactly as
            // given.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSLyrics", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.LYRICSLyrics = value;
            }
        }
        
        /// <summary>
        /// LYRICSTitle
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(79)]
        public virtual string LYRICSTitle {
            // LYRICSTitle is the last property, at DispId 79, and ends the contiguous range that
            // began at 40 with OGGAlbum.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LYRICSTitle;
            }
            // The final setter follows the same order as all forty: check ocx, throw with the name
            // and PropertySet when it is null, otherwise assign.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LYRICSTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Once this assignment returns, the value is held only by the control, because the
                // wrapper stores nothing.
                this.ocx.LYRICSTitle = value;
            }
        }
    }
}
