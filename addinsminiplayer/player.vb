' Plays audio files listed in lvFiles through the BASS library and its format add-ons, picking a
' decoder by file extension. Toolbar buttons start, stop, pause or resume, step to the previous or
' next list item, or show an about box. Each start frees and re-creates the BASS device before
' opening a new stream, and the stream handle is kept in strm for the later calls. Timer1 polls
' that stream to update prgFile while playback runs.
Imports System.Windows.Forms
Imports System.IO
Imports System
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Flac
Imports Un4seen.Bass.AddOn.Mpc
Imports Un4seen.Bass.AddOn.Ofr
Imports Un4seen.Bass.AddOn.Tta
Imports Un4seen.Bass.AddOn.Wv
Imports Un4seen.Bass.AddOn.Aac
Imports Un4seen.Bass.AddOn.Ape
Imports Un4seen.Bass.AddOn.Wma
Imports Un4seen.Bass.AddOn.Spx
Imports Un4seen.Bass.AddOn.Cd
Public Class player
    ''' <summary>
    ''' Flipped by ToolStripButton5 and cleared whenever a new file starts or the selection moves.
    ''' </summary>
    Dim isPaused As Boolean = False
    Dim pausePosition As Integer = 0
    ''' <summary>
    ''' Handle of the current BASS stream, left at 0 when no stream could be opened.
    ''' </summary>
    Dim strm As Integer
    Dim waPlugIns As String()
    Dim waPlugIn As String
    Dim waExt As String
    Dim wavHandle As Integer
    Dim mFile As FileInfo
    Dim mExt As String = ""             'Dateierweiterung
    Dim waHandle As Integer
    ''' <summary>
    ''' Closing the form releases the stream and the BASS device, just as the stop button does.
    ''' </summary>
    Private Sub player_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StopPlayer()
    End Sub

    Private Sub player_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BassNet.Registration("player@mail.example", "YOUR_BASS_REGISTRATION_KEY")
    End Sub

    Public Sub StartPlay(Optional ByVal myIndex As Integer = 0)
        ' Plays the first selected item in lvFiles, and does nothing while none is selected.
        If lvFiles.SelectedItems.Count = 0 Then Return
        Dim myname As String = lvFiles.SelectedItems(0).Text
        mFile = My.Computer.FileSystem.GetFileInfo(myname)
        ' Lowercased so that ".MP3" matches the ".mp3" case below.
        mExt = LCase(mFile.Extension)
        ' Frees any earlier stream and device first, because BASS_Init is called again for every
        ' file.
        StopPlayer()
        ' Uses the default output device (-1) at 44100 Hz, tied to this form's window handle.
        If Not Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_LATENCY, Me.Handle, Guid.Empty) Then
            lblFileStatus.Text = "Error init device."
            Return
        End If
        ' Reset here so an extension with no matching case leaves 0 and reaches the error branch.
        strm = 0
        Select Case mExt
            Case ".mp3", ".mp2", ".mp1", ".wav", ".aiff", ".ogg"
                ' Offset 0 and length 0 read the whole file, and BASS_STREAM_AUTOFREE frees the
                ' stream once playback ends.
                strm = Bass.BASS_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".flac"
                strm = BassFlac.BASS_FLAC_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".mpc", ".mpp", ".mp+"
                strm = BassMpc.BASS_MPC_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".ofr", ".ofs"
                strm = BassOfr.BASS_OFR_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".tta"
                strm = BassTta.BASS_TTA_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".wv"
                strm = BassWv.BASS_WV_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".mp4", ".aac", ".m4a"
                strm = BassAac.BASS_AAC_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".ape", ".apl"
                strm = BassApe.BASS_APE_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".wma", ".wmv"
                strm = BassWma.BASS_WMA_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".spx"
                strm = BassSpx.BASS_SPX_StreamCreateFile(myname, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
            Case ".cda"
                strm = BassCd.BASS_CD_StreamCreateFile(myname, BASSFlag.BASS_STREAM_AUTOFREE)
        End Select

        ' Zero means an unknown extension, such as ".txt", or a decoder that could not open the
        ' file.
        If strm = 0 Then
            lblFileStatus.Text = "Error during play ..."
            Return
        End If
        ' Passing False resumes from the current position, which is the start for a fresh stream.
        Bass.BASS_ChannelPlay(strm, False)
        Timer1.Enabled = True
        isPaused = False
        pausePosition = 0
        lblFileStatus.Text = "Play file: " & myname

    End Sub

    ''' <summary>
    ''' Runs in order: stop the channel, free the stream, stop output, free the device. Its BASS
    ''' return values are ignored, so calling it with no open stream does not stop it.
    ''' </summary>
    Public Sub StopPlayer()
        Bass.BASS_ChannelStop(strm)
        Bass.BASS_StreamFree(strm)
        Bass.BASS_Stop()
        Bass.BASS_Free()
        Timer1.Enabled = False
        ' Resets the progress bar so the next file starts from empty.
        prgFile.Value = 0

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim length As Integer = 0           'Dateilänge
        Dim current As Integer = 0
        Dim percentDone As Integer
        ' Length and position are in bytes, narrowed to Integer.
        length = CInt(Bass.BASS_ChannelGetLength(strm))
        current = CInt(Bass.BASS_ChannelGetPosition(strm))
        ' For example, position 1,000,000 of length 4,000,000 gives 0.25 * 100 = 25; CType rounds
        ' to the nearest whole number.
        percentDone = CType((current / length * 100), Integer)
        prgFile.Value = percentDone

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        StartPlay()
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        StopPlayer()
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        ' Does nothing while no item is selected. From the first item it wraps round to the last.
        If lvFiles.SelectedItems.Count = 0 Then Return
        Dim myIndex As Integer = lvFiles.SelectedItems(0).Index
        If myIndex = 0 Then
            lvFiles.Items(lvFiles.Items.Count - 1).Selected = True
            lvFiles.Items(myIndex).Selected = False
        Else
            lvFiles.Items(myIndex - 1).Selected = True
            lvFiles.Items(myIndex).Selected = False
        End If
        ' StopPlayer runs here and again inside StartPlay, so the old stream is released before
        ' the new item opens.
        isPaused = False
        StopPlayer()
        StartPlay()
    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        ' Does nothing while no item is selected. From the last item it wraps round to the first.
        If lvFiles.SelectedItems.Count = 0 Then Return
        Dim myIndex As Integer = lvFiles.SelectedItems(0).Index
        If myIndex = (lvFiles.Items.Count - 1) Then
            lvFiles.Items(myIndex).Selected = False
            lvFiles.Items(0).Selected = True
        Else
            lvFiles.Items(myIndex + 1).Selected = True
            lvFiles.Items(myIndex).Selected = False
        End If
        isPaused = False
        StopPlayer()
        StartPlay()
    End Sub

    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        If isPaused Then
            ' Resumes from where the pause left off, because the restart argument is False.
            Bass.BASS_ChannelPlay(strm, False)
            isPaused = False
        Else
            Bass.BASS_ChannelPause(strm)
            isPaused = True
            ' Stores the paused byte position, which StartPlay resets to 0.
            pausePosition = CInt(Bass.BASS_ChannelGetPosition(strm))
        End If

    End Sub

    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        ' Builds the about text line by line, with vbLf as the line break.
        Dim myMessage As String = "PelraVex Transcoder Mini Player Plugin" & vbLf
        myMessage &= "(C) 2007 by Max Mustermann" & vbLf
        myMessage &= "All rights reserved" & vbLf
        MsgBox(myMessage, MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "About")
    End Sub
End Class
