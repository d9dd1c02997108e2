''' <summary>
''' Wraps clsDecoder behind two path properties: set srcFile and desFile, then call processFile,
''' which passes them to initDecoder and returns its success flag. Progress from the inner decoder
''' reaches callers as fProgress, through clsDec_Progress and rEvent.
''' </summary>
Public Class Decoder

	Private sFile As String
	Private dFile As String
	Private WithEvents clsDec As New clsDecoder

	Public Event fProgress(ByVal intProgress As Integer)

	Public Property srcFile() As String
		Get
			Return sFile
		End Get
		Set(ByVal Value As String)
			sFile = Value
		End Set
	End Property

	Public Property desFile() As String
		Get
			Return dFile
		End Get
		Set(ByVal Value As String)
			dFile = Value
		End Set
	End Property

	Public Function processFile() As Boolean
		Return clsDec.initDecoder(sFile, dFile)
	End Function

	Public Function GetVersion() As String
		Return My.Application.Info.Version.ToString
	End Function
	Private Sub clsDec_Progress(ByVal intProgress As Integer) Handles clsDec.Progress
		rEvent(intProgress)
	End Sub
	Public Sub rEvent(ByVal intProgress As Integer)
		RaiseEvent fProgress(intProgress)
	End Sub
End Class
