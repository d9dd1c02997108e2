' Decodes one audio file to a PCM wave file, choosing the method by the input's lowercase
' extension. initDecoder must run first: it registers BASS.NET and stores both paths in the public
' fields that Decode and the helpers read. Formats that BASS or its add-ons can open are read
' through a decoding stream into a WaveWriter, raising Progress after each block. LPAC, Shorten,
' MPEG-4 ALS, RKAU and TAK input goes instead to an LPAC DLL or to a tool in the Encoder folder
' beside the application, which writes the output file itself.
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Flac
Imports Un4seen.Bass.AddOn.Mpc
Imports Un4seen.Bass.AddOn.Ofr
Imports Un4seen.Bass.AddOn.Tta
Imports Un4seen.Bass.AddOn.Wv
Imports Un4seen.Bass.AddOn.Alac
Imports Un4seen.Bass.AddOn.Ape
Imports Un4seen.Bass.AddOn.Wma
Imports Un4seen.Bass.AddOn.Spx
Imports Un4seen.Bass.AddOn.Cd
Imports Un4seen.Bass.Misc
Imports System.IO

Public Class clsDecoder
	Public InputFileName As String
	Public OutputFileName As String

	Public Event Progress(ByVal intProgress As Integer)

	''' <summary>
	''' Callers get only Decode's True or False, not which step failed.
	''' </summary>
	Public Function initDecoder(ByVal strsFile As String, ByVal strdFile As String) As Boolean
		'first we have to register to libBass.dll
		BassNet.Registration("licensee@vendor.example", "YOUR-REGISTRATION-KEY")

		Dim strFile As IO.FileInfo
		strFile = My.Computer.FileSystem.GetFileInfo(strsFile)
		InputFileName = strsFile
		OutputFileName = strdFile
		Return Decode()
	End Function

	'----------------------------------------------------------------
	'Funktion:   DecoderLPAC -------------------------------------------------------
	'Argumente:  strTempFile, String --------------------------------------
	'Rückgabe:   Boolean ----------------------------------------------------
	'Funktion dient zur Dekodierung von LPAC--------------------------------
	'----------------------------------------------------------------
	Public Function DecoderLPAC(ByVal strTempFile As String) As Boolean
		'====================================================================================
		On Error Resume Next

		' The value passed in is replaced, so the output always goes to OutputFileName; the other
		' helpers do the same.
		strTempFile = OutputFileName
		Dim lpac As lpacDecoderReturn

		' The DLL writes the wave file itself. This function returns True only when the call raised
		' no error and the DLL reports success.
		lpac = DecodePacFile_dll(InputFileName, strTempFile)
		Select Case lpac
			Case lpacDecoderReturn.deCRCFaild

			Case lpacDecoderReturn.deDecoderConstructionFaild

			Case lpacDecoderReturn.deDecodingFailed

			Case lpacDecoderReturn.deSuccessfull

			Case lpacDecoderReturn.deFileOpenFailed

		End Select

		Return Err.Number = 0 And lpac = lpacDecoderReturn.deSuccessfull
	End Function

	'----------------------------------------------------------------
	'Funktion:   DecoderSHN -------------------------------------------------------
	'----------------------------------------------------------------
	Public Function DecoderSHN(ByVal strTempFile As String) As Boolean
		' Turns off any active error handler, so a failure to start the tool raises an exception
		' to the caller.
		On Error GoTo 0
		Dim stemp, strC As String

		strC = My.Application.Info.DirectoryPath & "\Encoder\" & "Shortn32.exe" & " " & "-x "
		strTempFile = OutputFileName
		stemp = strC & """" & InputFileName & """" & " " & """" & strTempFile & """"

		' Runs the tool in a hidden window and waits for it to exit; success is judged only by
		' whether the output file exists afterwards, not by the tool's exit code.
		Shell(stemp, AppWinStyle.Hide, True)
		Return File.Exists(OutputFileName)
	End Function

	Public Function DecoderTAK(ByVal strTempFile As String) As Boolean
		Dim strC, stemp As String

		strC = My.Application.Info.DirectoryPath & "\Encoder\" & "takc.exe" & " "
		strTempFile = OutputFileName
		' This gives, for example, takc.exe -d -wm0 "in.tak" "out.wav"; the quotes keep paths with
		' spaces intact.
		stemp = strC & "-d -wm0 " & """" & InputFileName & """" & " " & """" & strTempFile & """"
		Shell(stemp, AppWinStyle.Hide, True)
		Return File.Exists(OutputFileName)
	End Function

	Public Function DecoderALS(ByVal strTempFile As String) As Boolean
		Dim strc, Stemp As String

		strc = My.Application.Info.DirectoryPath & "\Encoder\" & "mp4als.exe" & " "
		strTempFile = OutputFileName
		Stemp = strc & "-x " & """" & InputFileName & """" & " " & """" & strTempFile & """"
		Shell(Stemp, AppWinStyle.Hide, True)

		Return File.Exists(OutputFileName)
	End Function

	Public Function DecoderRKA(ByVal strTempFile As String) As Boolean
		Dim strRKAU, Stemp As String

		strRKAU = My.Application.Info.DirectoryPath & "\Encoder\" & "rkau.exe" & " "
		strTempFile = OutputFileName
		Stemp = strRKAU & " " & """" & InputFileName & """" & " " & """" & strTempFile & """"

		Shell(Stemp, AppWinStyle.Hide, True)
		Return File.Exists(OutputFileName)
	End Function

	''' <summary>
	''' Returns False when BASS cannot start or no stream opens, the helper's result for the
	''' external-tool formats, and True once a streamed file has been written.
	''' </summary>
	Public Function Decode() As Boolean
		Dim s As Short()
		Dim strm, len, l As Integer
		Dim strDS As String = ""
		Dim Fl As IO.FileInfo
		Dim flength As Long
		Dim strTempFile As String = ""
		Dim w As WaveWriter
		Dim bDecoded As Boolean = True

		Fl = My.Computer.FileSystem.GetFileInfo(InputFileName)
		' Lowercased so that an extension such as .FLAC still matches the Case labels below.
		strDS = LCase(Fl.Extension)
		flength = Fl.Length
		len = 44100


		If Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_LATENCY, IntPtr.Zero, Guid.Empty) = False Then
			Return False
		End If

		strTempFile = OutputFileName

		Select Case strDS
			' Each branch opens a decode-only stream, which is read by the loop below rather than
			' played; an extension that matches no branch leaves strm at 0.
			Case ".mp3", ".mp2", ".mp1", ".wav", ".aiff", ".ogg"
				' create bass music
				strm = Bass.BASS_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".flac"
				strm = BassFlac.BASS_FLAC_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".mpc", ".mpp", ".mp+"
				strm = BassMpc.BASS_MPC_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".ofr", ".ofs"
				strm = BassOfr.BASS_OFR_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".tta"
				strm = BassTta.BASS_TTA_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".wv"
				strm = BassWv.BASS_WV_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".mp4", ".aac", ".m4a", ".mov"
				strm = BassAlac.BASS_ALAC_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".ape", ".apl"
				strm = BassApe.BASS_APE_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".wma", ".wmv"
				strm = BassWma.BASS_WMA_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".spx"
				strm = BassSpx.BASS_SPX_StreamCreateFile(InputFileName, 0, 0, BASSFlag.BASS_STREAM_DECODE)
			Case ".cda"
				strm = BassCd.BASS_CD_StreamCreateFile(InputFileName, BASSFlag.BASS_STREAM_DECODE)
			' These formats skip BASS streaming: GoTo FREEBASS jumps past the stream check and the
			' writer loop and returns the helper's result.
			Case ".pac" ' LPAC Decoder
				bDecoded = DecoderLPAC(strTempFile)
				GoTo FREEBASS
			Case ".shn" 'shorten decoder
				bDecoded = DecoderSHN(strTempFile)
				GoTo FREEBASS
			Case ".als" ' MPEG-4 ALS Decoder
				bDecoded = DecoderALS(strTempFile)
				GoTo FREEBASS
			Case ".rka" ' RKAU Decoder
				bDecoded = DecoderRKA(strTempFile)
				GoTo FREEBASS
			Case ".tak"
				bDecoded = DecoderTAK(strTempFile)
				GoTo FREEBASS
		End Select

		' Reached for an unknown extension or when the add-on cannot open the file; BASS is freed
		' before returning False.
		If strm = 0 Then
			Bass.BASS_Free()
			Return False
		End If

		w = New WaveWriter(strTempFile, strm, 16, True)
		s = New Short(32768) {}

		' A decoding channel stays active until its data runs out, so the loop reads to the end of
		' the input.
		Do While Bass.BASS_ChannelIsActive(strm)
			' read directly from BASS
			l = Bass.BASS_ChannelGetData(strm, s, 32768)
			' write the data from the buffer
			w.Write(s, l)
			' Position divided by length, times 100, rounded by CInt: 441000 of 882000 bytes gives
			' 50.
			RaiseEvent Progress(CInt((Bass.BASS_ChannelGetPosition(strm) / Bass.BASS_ChannelGetLength(strm)) * 100))
		Loop

		' close the writer
		w.Close()

		' close the stream
		Bass.BASS_ChannelStop(strm)
FREEBASS:
		' Errors from here on are ignored, so BASS_Free still runs and bDecoded, which stays True
		' for streamed formats, is returned.
		On Error Resume Next
		Bass.BASS_Free()
		OutputFileName = strTempFile
		Return bDecoded
0:
		Return False

	End Function
	''' <summary>
	''' Passes one comma-joined argument: input a.gx and output b.wav give
	''' D,PCM,a.gx,b.wav,0,0,0,0,0). Success is again judged only by whether the output file exists.
	''' </summary>
	Public Function DecodeCLI(ByVal strTempFile As String) As Boolean
		Dim strGX, strCLI As String
		strGX = My.Application.Info.DirectoryPath & "\Encoder\" & "gxSpeechEnc.exe" & " "

		strTempFile = OutputFileName
		strCLI = strGX & "D,PCM," & InputFileName & "," & strTempFile & ",0,0,0,0,0)"
		Shell(strCLI, AppWinStyle.Hide, True)
		Return File.Exists(OutputFileName)
	End Function

	''' <summary>
	''' Returns the extensions as one comma-separated string, each with its leading dot and in lower
	''' case, the same form Decode compares against.
	''' </summary>
	Public Function GetDecoderSupportedFormats() As String
		Dim formats = ".mp3,.mp2,.mp1,.wav,.aiff,.ogg,.flac,.mpc,.mpp,.mp+,.ofr,.ofs,.tta,.wv,.mp4,.aac,.m4a,.mov"
		formats = formats + ",.ape,.apl,.spx,.cda,.shn,.pac,.als,.rka,.tak"
		Return formats
	End Function

End Class
