namespace AxAUDIOGENIELib {
    using System;
    using System.Windows.Forms;


    /// <summary>
    /// <para>Provides services for manipulating and obtaining information about 
    ///    the audio data within music files.</para>
    /// </summary>
    public partial class AxAudioGenie : AxHost {

        /// <summary>
        ///    Determines whether the audio file has valid format.
        /// </summary>
        public virtual short AUDIOFormatIsValid() {
            // Every wrapper method repeats this guard. The ocx field is null until
            // AttachInterfaces succeeds, and the method name passed in is what the exception
            // reports to the caller.
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("AUDIOFormatIsValid", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AUDIOFormatIsValid();
        }

        /// <summary>
        ///    Gets the audio file size in bytes.
        /// </summary>
        public virtual int AUDIOGetFileSize() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("AUDIOGetFileSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The size comes back as a 32-bit int, so this wrapper cannot report a value above
            // int.MaxValue.
            return this.ocx.AUDIOGetFileSize();
        }

        /// <summary>
        ///    Gets the bits per sample value of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetBitsPerSample() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetBitsPerSample", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetBitsPerSample();
        }

        /// <summary>
        ///    Gets the total samples count of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetSamples() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetSamples", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetSamples();
        }

        /// <summary>
        ///    Gets the minimal block size value of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetMinBlockSize() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetMinBlockSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetMinBlockSize();
        }

        /// <summary>
        ///    Gets the maximum block size value of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetMaxBlockSize() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetMaxBlockSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetMaxBlockSize();
        }

        /// <summary>
        ///    Gets the minimal frame size value of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetMinFrameSize() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetMinFrameSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetMinFrameSize();
        }

        /// <summary>
        ///    Gets the maximum frame size value of a FLAC audio file.
        /// </summary>
        public virtual int FLACGetMaxFrameSize() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetMaxFrameSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetMaxFrameSize();
        }

        /// <summary>
        ///    Saves the changes made to a FLAC audio file.
        /// </summary>
        public virtual short FLACSaveChangesToFile(string fileName) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACSaveChangesToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The short result is passed back to the caller unchanged. This wrapper does not
            // interpret it and throws nothing beyond the null-ocx check, so callers must inspect
            // the result themselves.
            return this.ocx.FLACSaveChangesToFile(fileName);
        }

        /// <summary>
        ///    Gets the bits per sample value of a Monkeys Audio file.
        /// </summary>
        public virtual short MONKEYGetBits() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetBits", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetBits();
        }

        /// <summary>
        ///    Gets the compression used of a Monkeys Audio file.
        /// </summary>
        public virtual string MONKEYGetCompression() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetCompression", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetCompression();
        }

        /// <summary>
        ///    Gets the total of frames available in a Monkeys Audio file.
        /// </summary>
        public virtual int MONKEYGetFrames() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetFrames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetFrames();
        }

        /// <summary>
        ///    Gets the peak sample of a Monkeys Audio file.
        /// </summary>
        public virtual float MONKEYGetPeak() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetPeak", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetPeak();
        }

        /// <summary>
        ///    Gets the total samples of a Monkeys Audio file.
        /// </summary>
        public virtual int MONKEYGetSamples() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetSamples", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetSamples();
        }

        /// <summary>
        ///    Gets the total samples per frame of a Monkeys Audio file.
        /// </summary>
        public virtual int MONKEYGetSamplesPerFrame() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetSamplesPerFrame", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetSamplesPerFrame();
        }

        /// <summary>
        ///    Gets the compression ratio of a Monkeys Audio file.
        /// </summary>
        public virtual float MONKEYGetCompressionRatio() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MONKEYGetCompressionRatio", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MONKEYGetCompressionRatio();
        }

        /// <summary>
        ///    Gets the compression ratio of a FLAC audio file.
        /// </summary>
        public virtual float FLACGetCompressionRatio() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("FLACGetCompressionRatio", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FLACGetCompressionRatio();
        }

        /// <summary>
        ///    Gets the number of pictures of a MP4 audio file.
        /// </summary>
        public virtual int MP4GetPictureCount() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MP4GetPictureCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MP4GetPictureCount();
        }

        /// <summary>
        ///    Loads a image file from a MP4 audio file artwork list.
        /// </summary>
        /// <param name="fileName">
        ///    The output filename with extension.
        /// </param>
        /// <param name="index">
        ///    The location index in the artwork list.
        /// </param>
        public virtual short MP4LoadPicture(string fileName, short index) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MP4LoadPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // fileName and index are forwarded as given, with no range check against
            // MP4GetPictureCount. Any handling of an out-of-range index is left to the component,
            // and the short result is returned unchanged.
            return this.ocx.MP4LoadPicture(fileName, index);
        }

        /// <summary>
        /// Subscribes to the component's _DAudioGenieEvents connection point. Any failure is
        /// swallowed, which leaves the control usable for method calls but with no event sink, and
        /// cookie may remain null.
        /// </summary>
        protected override void CreateSink() {
            try {
                // The multicaster must exist before the cookie is created, because the cookie
                // hands this object to the component as the event receiver.
                this.eventMulticaster = new AxAudioGenieEventMulticaster(this);
                // The typeof argument picks which connection point to use. It must match the
                // interface the multicaster implements, or the connection is refused and ignored
                // by the catch below.
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(AUDIOGENIELib._DAudioGenieEvents));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Disconnect is called on cookie without a null check. When CreateSink failed earlier, the
        /// resulting exception is swallowed here, so detaching is always silent.
        /// </summary>
        protected override void DetachSink() {
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Runs when the control's ActiveX object is created. If the object cannot be cast to
        /// _DAudioGenie, the exception is swallowed and ocx stays null, so every wrapper method on
        /// this class then throws InvalidActiveXStateException instead of calling into the
        /// component.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((AUDIOGENIELib._DAudioGenie)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
    }

    /// <summary>
    ///   Event multicaster class for AxAudioGenie.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxAudioGenieEventMulticaster : AUDIOGENIELib._DAudioGenieEvents {
        /// <summary>
        /// Back reference to the hosting control, set once in the constructor.
        /// </summary>
        private AxAudioGenie parent;

        public AxAudioGenieEventMulticaster(AxAudioGenie parent) {
            this.parent = parent;
        }
    }
}
