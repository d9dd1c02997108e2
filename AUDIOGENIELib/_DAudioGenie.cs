/*
 * Declares the managed view of a COM dispatch interface that reports stream details for many audio
 * formats and reads and edits their tag data, including ID3v1, ID3v2, APE, Lyrics, OGG, FLAC and
 * WMA items, pictures and popularimeters. Most getters take no file argument, so what they return
 * comes from state held inside the component object. File paths cross the boundary only in calls
 * that take a FileName, such as AUDIOAnalyzeFile, the SaveChangesToFile and RemoveTagFromFile
 * calls and the picture loaders. DispIds run without gaps from 175 to 324, plus -552. The only
 * repeated DispIds are the get_/set_ pairs for the keyed user items.
 */
namespace AUDIOGENIELib
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	/// <summary>
	/// The interface is IDispatch-only, so every call goes through IDispatch::Invoke and the
	/// DispId picks the member. The order of declarations here does not matter, but each DispId
	/// must match the component's type library. Renumbering one would silently call a different
	/// member or fail at run time.
	/// </summary>
	[Guid("D3F72EE7-00EF-4379-920B-6DF0F546E98B")]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport]
	public partial interface _DAudioGenie
	{
		/// <summary>
		/// Every member is InternalCall with no body; the runtime routes it to the COM object. Keep
		/// the MethodImpl flags on any member added here.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(175)]
		string AACGetHeaderType();

		/// <summary>
		/// Like AACGetHeaderType, this returns its answer as text marshaled from a BSTR, not as a
		/// numeric code. Callers must compare the string itself.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(176)]
		string AACGetProfile();

		/// <summary>
		/// From 175 through 303 the DispIds rise by one for each member in declaration order. That
		/// makes a skipped or repeated number in this run easy to spot when adding members.
		/// </summary>
		[DispId(177)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string AACGetBitRateType();

		/// <summary>
		/// This is the format-independent channel count, returned as a 32-bit int. WAVGetChannels
		/// (227) is a separate member with its own DispId, so the two are not aliases at the
		/// interface level.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(178)]
		int AUDIOGetChannels();

		/// <summary>
		/// The duration comes back as a single-precision float. Do not change it to double, because
		/// the return type must match the VARIANT type the component puts in its result.
		/// </summary>
		[DispId(179)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		float AUDIOGetDuration();

		/// <summary>
		/// The sample rate is a plain int with no unit in the signature. Like the other
		/// parameterless getters, its value depends only on state already inside the component
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(180)]
		int AUDIOGetSampleRate();

		/// <summary>
		/// This returns a single int. AACGetBitRateType (177) and OGGGetBitRateNominal (221) are
		/// different members with their own DispIds and return types.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(181)]
		int AUDIOGetBitrate();

		/// <summary>
		/// This gives the channel layout as text, while AUDIOGetChannels (178) gives a count as an
		/// int. Both come from the same object state but cross the boundary as different VARIANT
		/// types.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(182)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AUDIOGetChannelMode();

		/// <summary>
		/// It takes no arguments, so the number reflects error state kept inside the object, not a
		/// result of this call. Read it together with AUDIOGetLastErrorText, because both read that
		/// same state.
		/// </summary>
		[DispId(183)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int AUDIOGetLastErrorNumber();

		/// <summary>
		/// This is the text counterpart of AUDIOGetLastErrorNumber (183), returned as a
		/// BSTR-marshaled string.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(184)]
		string AUDIOGetLastErrorText();

		/// <summary>
		/// This is one of several version getters with distinct DispIds: GetAudioGenieVersion
		/// (281), APEGetVersion (232), ID3V1GetVersion (235), ID3V2GetVersion (246),
		/// LYRICSGetVersion (241) and MPEGGetVersion (320). Calling one never reaches another.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(185)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string AUDIOGetVersion();

		/// <summary>
		/// Several flags and results here use short rather than bool, so they cross IDispatch as
		/// 16-bit integers. Compare against the component's values rather than treating any nonzero
		/// value as success.
		/// </summary>
		[DispId(186)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short AUDIOFormatIsValid();

		/// <summary>
		/// The size comes back as a 32-bit signed int, whose largest value is 2,147,483,647.
		/// Callers storing it in a wider type gain no range beyond that.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(187)]
		int AUDIOGetFileSize();

		/// <summary>
		/// This count is an int. The WAV counterpart, WAVGetBitsPerSample (224), is also an int,
		/// while MONKEYGetBits (195) returns a short.
		/// </summary>
		[DispId(188)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int FLACGetBitsPerSample();

		/// <summary>
		/// The sample count is a 32-bit int. MONKEYGetSamples (199) is the separate member for the
		/// Monkey family.
		/// </summary>
		[DispId(189)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int FLACGetSamples();

		/// <summary>
		/// The minimum and maximum block sizes are two independent calls (190 and 191). Nothing in
		/// the interface ties them, so a caller wanting both must make both calls.
		/// </summary>
		[DispId(190)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int FLACGetMinBlockSize();

		/// <summary>
		/// This is the upper bound paired by name with FLACGetMinBlockSize. The DispId is one
		/// higher, as with the frame-size pair at 192 and 193.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(191)]
		int FLACGetMaxBlockSize();

		[DispId(192)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int FLACGetMinFrameSize();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(193)]
		int FLACGetMaxFrameSize();

		/// <summary>
		/// The file name travels as a BSTR, and a null .NET string is passed as a null BSTR. The
		/// short result follows the comparison rule noted at AUDIOFormatIsValid.
		/// </summary>
		[DispId(194)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short FLACSaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// Unlike the FLAC and WAV bit-count getters, which return int, this one returns a short.
		/// The declared type must stay short to match the VARIANT the component returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(195)]
		short MONKEYGetBits();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(196)]
		string MONKEYGetCompression();

		[DispId(197)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MONKEYGetFrames();

		/// <summary>
		/// The peak comes back as a single-precision float, so it holds about seven significant
		/// decimal digits.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(198)]
		float MONKEYGetPeak();

		[DispId(199)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MONKEYGetSamples();

		[DispId(200)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MONKEYGetSamplesPerFrame();

		/// <summary>
		/// This ratio is a float like FLACGetCompressionRatio (202). Widening the declaration to
		/// double would break the match with the returned VARIANT, as noted for AUDIOGetDuration.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(201)]
		float MONKEYGetCompressionRatio();

		[DispId(202)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		float FLACGetCompressionRatio();

		[DispId(203)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MP4GetPictureCount();

		/// <summary>
		/// The arguments are FileName first and then Index, the reverse of ID3V2GetPicture (294).
		/// Dispatch arguments are positional, so swapping them in a declaration would hand each
		/// value to the wrong parameter.
		/// </summary>
		[DispId(204)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MP4LoadPicture([MarshalAs(UnmanagedType.BStr)] string FileName, short Index);

		/// <summary>
		/// This is the first of several MPEG header flags returned as short (205 through 208, plus
		/// 215 and 319). Each is a separate call, with no combined getter.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(205)]
		short MPEGIsCopyrighted();

		[DispId(206)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MPEGIsOriginal();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(207)]
		short MPEGIsPadding();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(208)]
		short MPEGIsPrivate();

		[DispId(209)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MPEGGetEmphasis();

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(210)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string MPEGGetEncoder();

		[DispId(211)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MPEGGetFramePosition();

		[DispId(212)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MPEGGetFrameSize();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(213)]
		int MPEGGetFrames();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(214)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MPEGGetLayer();

		[DispId(215)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MPEGIsVBR();

		/// <summary>
		/// newValue is a short, not a bool. The component receives a 16-bit integer, and the target
		/// file is named explicitly in the call. The Original and Private variants at 217 and 218
		/// have the same shape.
		/// </summary>
		[DispId(216)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MPEGModifyCopyrightBit([MarshalAs(UnmanagedType.BStr)] string FileName, short newValue);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(217)]
		short MPEGModifyOriginalBit([MarshalAs(UnmanagedType.BStr)] string FileName, short newValue);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(218)]
		short MPEGModifyPrivateBit([MarshalAs(UnmanagedType.BStr)] string FileName, short newValue);

		/// <summary>
		/// The frame count for this family has its own DispId, separate from MPEGGetFrames (213)
		/// and MONKEYGetFrames (197).
		/// </summary>
		[DispId(219)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int MPPGetFrames();

		[DispId(220)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MPPGetStreamVersion();

		[DispId(221)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int OGGGetBitRateNominal();

		/// <summary>
		/// Each tag family has its own save call with its own DispId. Saving OGG changes here does
		/// not go through APESaveChangesToFile, ID3V2SaveChangesToFile or AUDIOSaveChangesToFile.
		/// </summary>
		[DispId(222)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short OGGSaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// This removes a tag from the named file and returns a short status. It takes no index or
		/// key, so it acts on that tag as a whole.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(223)]
		short OGGRemoveTagFromFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(224)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int WAVGetBitsPerSample();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(225)]
		int WAVGetBlockAlign();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(226)]
		int WAVGetBytesPerSecond();

		[DispId(227)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int WAVGetChannels();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(228)]
		int WAVGetHeaderSize();

		/// <summary>
		/// This returns void, so there is no status value to check after the call.
		/// </summary>
		[DispId(229)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void DisablePopupKey([MarshalAs(UnmanagedType.BStr)] string keyValue);

		/// <summary>
		/// The APE size is an int. APEExists (231) is a separate short-returning call, and nothing
		/// in the signature makes one depend on the other.
		/// </summary>
		[DispId(230)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int APEGetSize();

		[DispId(231)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short APEExists();

		[DispId(232)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string APEGetVersion();

		/// <summary>
		/// This has the same shape as the other RemoveTagFromFile calls (223, 236, 242, 274): one
		/// BSTR path in and one short result out.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(233)]
		short APERemoveTagFromFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(234)]
		short ID3V1Exists();

		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(235)]
		string ID3V1GetVersion();

		[DispId(236)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V1RemoveTagFromFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(237)]
		short ID3V1SaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// This returns a short presence flag, following the same pattern as APEExists, ID3V1Exists
		/// and ID3V2Exists.
		/// </summary>
		[DispId(238)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short LYRICSExists();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(239)]
		int LYRICSGetSize();

		[DispId(240)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int LYRICSGetStartPosition();

		[DispId(241)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string LYRICSGetVersion();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(242)]
		short LYRICSRemoveTagFromFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(243)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short LYRICSSaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(244)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2Exists();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(245)]
		int ID3V2GetSize();

		[DispId(246)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetVersion();

		/// <summary>
		/// There are four positional arguments: a short Index, then Language, Description and Text
		/// as BSTRs. ID3V2SetLyric (257) has the same order, so copying code between them keeps
		/// argument positions aligned.
		/// </summary>
		[DispId(247)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SetComment(short Index, [MarshalAs(UnmanagedType.BStr)] string Language, [MarshalAs(UnmanagedType.BStr)] string Description, [MarshalAs(UnmanagedType.BStr)] string Text);

		/// <summary>
		/// The fields of an indexed comment come from three separate calls: description (248),
		/// language (249) and text (250). Each call passes the same short Index.
		/// </summary>
		[DispId(248)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string ID3V2GetCommentDescription(short Index);

		[DispId(249)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetCommentLanguage(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(250)]
		string ID3V2GetComment(short Index);

		/// <summary>
		/// The count is a short, so it cannot report more than 32,767 entries. The Index parameters
		/// taken by the comment getters are shorts as well.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(251)]
		short ID3V2GetComments();

		/// <summary>
		/// This and the other ID3V2Delete* bulk calls (253 to 256, 289, 296, 309) take no arguments
		/// and return void. They clear a whole category at once, with no result to test.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(252)]
		void ID3V2DeleteComments();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(253)]
		void ID3V2DeleteLyrics();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(254)]
		void ID3V2DeleteUserFrames();

		[DispId(255)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ID3V2DeleteUserTexts();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(256)]
		void ID3V2DeleteUserURLs();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(257)]
		short ID3V2SetLyric(short Index, [MarshalAs(UnmanagedType.BStr)] string Language, [MarshalAs(UnmanagedType.BStr)] string Description, [MarshalAs(UnmanagedType.BStr)] string Text);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(258)]
		string ID3V2GetLyricDescription(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(259)]
		string ID3V2GetLyricLanguage(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(260)]
		string ID3V2GetLyric(short Index);

		[DispId(261)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2GetLyrics();

		/// <summary>
		/// Unlike ID3V2SetComment, this setter takes Language and Text with no Description, so it
		/// has three arguments rather than four.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(262)]
		short ID3V2SetUserFrame(short Index, [MarshalAs(UnmanagedType.BStr)] string Language, [MarshalAs(UnmanagedType.BStr)] string Text);

		[DispId(263)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetUserFrameLanguage(short Index);

		[DispId(264)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetUserFrame(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(265)]
		short ID3V2GetUserFrames();

		/// <summary>
		/// The user-text setter takes Description and Text with no Language. ID3V2SetUserURL (270)
		/// has the same three-argument shape.
		/// </summary>
		[DispId(266)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SetUserText(short Index, [MarshalAs(UnmanagedType.BStr)] string Description, [MarshalAs(UnmanagedType.BStr)] string Text);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(267)]
		string ID3V2GetUserTextDescription(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(268)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetUserText(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(269)]
		short ID3V2GetUserTexts();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(270)]
		short ID3V2SetUserURL(short Index, [MarshalAs(UnmanagedType.BStr)] string Description, [MarshalAs(UnmanagedType.BStr)] string Text);

		[DispId(271)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetUserURLDescription(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(272)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetUserURL(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(273)]
		short ID3V2GetUserURLs();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(274)]
		short ID3V2RemoveTagFromFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(275)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(276)]
		short APESaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// The genre lookup takes a short number. ID3V1GetGenres (278) returns a short as well, so
		/// both the count and the lookup argument share the 16-bit range.
		/// </summary>
		[DispId(277)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V1GetGenreItem(short number);

		[DispId(278)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V1GetGenres();

		/// <summary>
		/// The analysis target is passed as a BSTR path and the result is a short, compared as
		/// noted at AUDIOFormatIsValid. The parameterless getters expose no file argument of their
		/// own.
		/// </summary>
		[DispId(279)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short AUDIOAnalyzeFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// This is the general save call at DispId 280. It is distinct from the per-format saves
		/// for FLAC, OGG, ID3v1, ID3v2, APE, Lyrics and WMA.
		/// </summary>
		[DispId(280)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short AUDIOSaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(281)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetAudioGenieVersion();

		[DispId(282)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short WMASaveChangesToFile([MarshalAs(UnmanagedType.BStr)] string FileName);

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(283)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string ID3V2GetSyncLyric(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(284)]
		short ID3V2GetSyncLyrics();

		[DispId(285)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetSyncLyricDescription(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(286)]
		string ID3V2GetSyncLyricLanguage(short Index);

		/// <summary>
		/// The time format comes back as a short. ID3V2SetSyncLyric takes TimeStampFormat as a
		/// short in its last position, so both directions use the same 16-bit type.
		/// </summary>
		[DispId(287)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2GetSyncLyricTimeFormat(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(288)]
		short ID3V2GetSyncLyricContentType(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(289)]
		void ID3V2DeleteSyncLyrics();

		/// <summary>
		/// This has six positional arguments: Index, Language, Description, Text, ContentType and
		/// TimeStampFormat. The two trailing shorts are easy to swap by mistake, and dispatch would
		/// not catch it.
		/// </summary>
		[DispId(290)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SetSyncLyric(short Index, [MarshalAs(UnmanagedType.BStr)] string Language, [MarshalAs(UnmanagedType.BStr)] string Description, [MarshalAs(UnmanagedType.BStr)] string Text, short ContentType, short TimeStampFormat);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(291)]
		short ID3V2GetPictures();

		[DispId(292)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetPictureDescription(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(293)]
		short ID3V2GetPictureType(short Index);

		/// <summary>
		/// The picture at Index is written to FileName, and a short status comes back. The output
		/// path is a BSTR argument, not a return value.
		/// </summary>
		[DispId(294)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2GetPicture(short Index, [MarshalAs(UnmanagedType.BStr)] string FileName);

		[DispId(295)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetPictureMime(short Index);

		[DispId(296)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ID3V2DeletePictures();

		[DispId(297)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2DeletePicture(short Index);

		/// <summary>
		/// asLink is a short, not a bool. Of the two picture setters, only this one takes it,
		/// because WMASetPicture (315) has four arguments and no asLink.
		/// </summary>
		[DispId(298)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SetPicture([MarshalAs(UnmanagedType.BStr)] string FileName, [MarshalAs(UnmanagedType.BStr)] string Description, short Index, short PictureType, short asLink);

		/// <summary>
		/// The keys come back as one string, not an array. Any list of keys for get_APEUserItem
		/// therefore arrives packed into that single BSTR.
		/// </summary>
		[DispId(299)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string APEGetItemKeys();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(300)]
		string WAVGetFormat();

		/// <summary>
		/// WAVGetFormat (300) gives the format as text, while this call gives it as a short. They
		/// are two separate calls on the same object state.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(301)]
		short WAVGetFormatID();

		[DispId(302)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string OGGGetItemKeys();

		[DispId(303)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FLACGetItemKeys();

		/// <summary>
		/// The keyed APE item, an indexed property like OGGUserItem. 321 is the DispId between the
		/// last method (320) and the OGG pair (322).
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[SpecialName]
		[DispId(321)]
		string get_APEUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(321)]
		[SpecialName]
		void set_APEUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey, [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// SpecialName together with a get_/set_ pair sharing DispId 322 makes this an indexed
		/// property keyed by ItemKey. C# exposes it only through these accessor methods.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(322)]
		string get_OGGUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey);

		/// <summary>
		/// The setter must keep the same DispId as get_OGGUserItem (322). The value travels as the
		/// last argument, p1, after the key.
		/// </summary>
		[DispId(322)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void set_OGGUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey, [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// This is declared out of numeric order, after 321 and 322 and before 304. Dispatch goes
		/// by DispId alone, so declaration order has no effect.
		/// </summary>
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(323)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string get_FLACUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey);

		/// <summary>
		/// This shares DispId 323 with get_FLACUserItem. Changing either one breaks the property
		/// pairing.
		/// </summary>
		[DispId(323)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void set_FLACUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey, [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// The argument types differ: Email is a BSTR, Rating a short and Counter a 32-bit int.
		/// Each must keep its declared width to match the component's signature.
		/// </summary>
		[DispId(304)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short ID3V2SetPopularimeter(short Index, [MarshalAs(UnmanagedType.BStr)] string Email, short Rating, int Counter);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(305)]
		short ID3V2GetPopularimeters();

		[DispId(306)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ID3V2GetPopularimeterEmail(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(307)]
		short ID3V2GetPopularimeterRating(short Index);

		/// <summary>
		/// The counter returns an int, matching the Counter parameter of ID3V2SetPopularimeter. Its
		/// largest value is 2,147,483,647.
		/// </summary>
		[DispId(308)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int ID3V2GetPopularimeterCounter(short Index);

		[DispId(309)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ID3V2DeletePopularimeters();

		/// <summary>
		/// Index comes first and PictureFileName second, the same order as ID3V2GetPicture but the
		/// reverse of MP4LoadPicture.
		/// </summary>
		[DispId(310)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short WMAGetPicture(short Index, [MarshalAs(UnmanagedType.BStr)] string PictureFileName);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(311)]
		string WMAGetPictureDescription(short Index);

		[DispId(312)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WMAGetPictureMime(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(313)]
		short WMAGetPictureType(short Index);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(314)]
		short WMAGetPictures();

		[DispId(315)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short WMASetPicture([MarshalAs(UnmanagedType.BStr)] string PictureFileName, [MarshalAs(UnmanagedType.BStr)] string Description, short Index, short PictureType);

		/// <summary>
		/// DispId 324 is the highest positive number in the interface. It closes the run of keyed
		/// user-item properties that starts at 321.
		/// </summary>
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(324)]
		string get_WMAUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey);

		/// <summary>
		/// This shares DispId 324 with get_WMAUserItem; both must stay equal.
		/// </summary>
		[SpecialName]
		[DispId(324)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void set_WMAUserItem([MarshalAs(UnmanagedType.BStr)] string ItemKey, [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// Like APEGetItemKeys, OGGGetItemKeys and FLACGetItemKeys, this returns all keys in one
		/// string. Those keys are the ItemKey values for the WMAUserItem accessors.
		/// </summary>
		[DispId(316)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WMAGetItemKeys();

		[DispId(317)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short WMADeletePicture(short Index);

		[DispId(318)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void WMADeletePictures();

		/// <summary>
		/// The MPEG members are split between 205 to 218 and 319 to 320. This call and
		/// MPEGGetVersion come last in the 175 to 320 method range.
		/// </summary>
		[DispId(319)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		short MPEGIsProtected();

		/// <summary>
		/// This returns the MPEG version as text. With DispId 320 it is the last plain method, and
		/// 321 onward belongs to the keyed accessors.
		/// </summary>
		[DispId(320)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MPEGGetVersion();

		/// <summary>
		/// -552 is DISPID_ABOUTBOX, the standard dispatch ID for a control's About dialog. It must
		/// stay negative and unchanged.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AboutBox();
	}
}
