' Declares the option and result codes of lpac_codec_api.dll, its two exported entry points, and
' thin wrappers around them. The wrappers pass paths and options straight through and return the
' DLL's Long code, running under On Error Resume Next.
Option Strict Off
Option Explicit On
Module modLPAC
	Public Enum lpacCompMode
		lpacFAST = 1 '  Not recommended
		lpacSimple = 2 '  Not recommended
		lpacMedium = 3 '  recommended
		lpacHigh = 4 '  highest compression (slow)
		lpacExtraHigh = 5 '  highest compression (very slow)
	End Enum

	Public Enum lpacJointStereoOption
		jsOFF
		jsON
	End Enum
	Public Enum lpacRandomAccessOption
		raOFF
		raON
	End Enum
	Public Enum lpacEncoderReturn
		enSuccessfull
		enEncoderConstructionFailed
		enFileOpenFailed
		enEncodingFailed
	End Enum
	''' <summary>
	''' The values count up from 0, so deSuccessfull is 0; DecoderLPAC in clsDecoder compares the
	''' DLL's result with it.
	''' </summary>
	Public Enum lpacDecoderReturn
		deSuccessfull
		deCRCFaild
		deDecodingFailed
		deDecoderConstructionFaild
		deFileOpenFailed
	End Enum
	Public Structure lpacFormat
		Dim Compression As Long
		Dim JointStereo As Long
		Dim RandomAccess As Long
	End Structure
	Public Declare Ansi Function EncodeWaveFile_dll Lib "lpac_codec_api.dll" Alias "EncodeWaveFile" (ByVal strInFile As String, ByVal strOutFile As String, ByVal Version As Integer, ByVal CompMode As Integer, ByVal Joint As Integer, ByVal RA As Long) As Long
	Public Declare Ansi Function DecodePacFile_dll Lib "lpac_codec_api.dll" Alias "DecodePacFile" (ByVal strInputFile As String, ByVal strOutputFile As String) As Long

	Public Function EncodeLPAC(ByVal strInputFile As String, ByVal strOutputFile As String, ByVal Version As Integer, ByVal CompMode As Integer, ByVal JointStereo As Integer, ByVal RA As Integer) As Integer
		'Version 6 is the current version of the LPAC's fileformat
		On Error Resume Next

		Dim lp As Long
		' Any other version number is replaced, so the DLL always receives 6.
		If Version <> 6 Then
			Version = 6
		End If

		lp = EncodeWaveFile_dll(strInputFile, strOutputFile, Version, CompMode, JointStereo, RA)
		Return lp
	End Function

	Public Function DecoderLPAC(ByVal strInputFile As String, ByVal strOutputFile As String) As Long
		On Error Resume Next
		Dim r As Long
		r = DecodePacFile_dll(strInputFile, strOutputFile)
		Return r
	End Function
End Module
