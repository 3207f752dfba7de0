Imports System.IO

Public Class CSound

    'Constant values for playing sound.
    Const SND_ASYNC = &H1
    Const SND_MEMORY = &H4
    Const SND_FILENAME = &H20000
    Const SND_ALIAS = &H10000
    Const SND_NODEFAULT = &H2

    'Dll function
    Private Declare Function PlaySound Lib "winmm.dll" (ByVal data() As Byte, _
            ByVal hMod As IntPtr, ByVal dwFlags As Integer) As Boolean

    Private Declare Function PlaySoundStr Lib "winmm.dll" Alias "PlaySound" _
            (ByVal wavestr As String, ByVal hMod As IntPtr, _
            ByVal dwFlags As Integer) As Boolean

    'The wave image playing now, pinned until the next one replaces it, as playback reads it after
    'PlaySound returns.
    Private Shared playing As Runtime.InteropServices.GCHandle

    '***************************
    'PlayWavResource
    '
    'Purpose:
    '
    '        Play the wave file that is in the resource.
    '
    '***************************
    Public Shared Function PlayWavResource(ByVal wav As String)
        Dim fh As IO.Stream
        ' Manifest resources are looked up as the assembly name, a dot, then wav.
        Dim rn As String = Reflection.Assembly.GetExecutingAssembly.GetName.Name

        'Get the wav file from the resource.
        fh = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream( _
                   rn + "." + wav)

        'Fill up data and play it.
        If fh.CanRead Then
            ' VB array bounds are upper bounds, so this buffer holds Length + 1 bytes; only the
            ' first Length are filled.
            Dim data(fh.Length) As Byte
            fh.Read(data, 0, Int(fh.Length))
            ' SND_ASYNC returns at once, and SND_MEMORY makes PlaySound treat data as a whole wave
            ' image in memory, so data stays pinned while it plays. The sound before it is stopped
            ' by this call, and only then released.
            Dim previous As Runtime.InteropServices.GCHandle = playing
            playing = Runtime.InteropServices.GCHandle.Alloc(data, Runtime.InteropServices.GCHandleType.Pinned)
            PlaySound(data, IntPtr.Zero, SND_ASYNC Or SND_MEMORY)
            If previous.IsAllocated Then previous.Free()
        End If
        fh.Close()
    End Function

    '***************************
    'playWavFile
    '
    'Purpose:
    '
    '        Play the wav file.
    '
    '***************************
    Public Shared Function PlayWavFile(ByVal wavfile As String)
        ' The string is taken as a file path, and the call returns before playback ends.
        PlaySoundStr(wavfile, IntPtr.Zero, SND_ASYNC Or SND_FILENAME)
    End Function

    '***************************
    'playSystemSound
    '
    'Purpose:
    '
    '        Play the SystemSound.
    '
    '***************************
    Public Shared Function PlaySystemSound(ByVal soundname As String)
        ' With SND_NODEFAULT an unknown alias plays nothing instead of the default sound.
        PlaySoundStr(soundname, IntPtr.Zero, SND_ASYNC Or SND_ALIAS Or SND_NODEFAULT)
    End Function

    End Class
