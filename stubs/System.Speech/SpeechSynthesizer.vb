' Stand-in for Windows' speech engine (System.Speech.Synthesis), which these machines lack.
' It holds only the members the game calls, and "speaks" by writing each text, with the voice
' and rate, as one line to standard output.
Imports System.Collections.ObjectModel
Imports System.Globalization

Namespace Global.System.Speech.Synthesis
    Public Class VoiceInfo
        Private ReadOnly voiceName As String
        Friend ReadOnly Culture As CultureInfo

        Friend Sub New(ByVal name As String, ByVal culture As CultureInfo)
            voiceName = name
            Me.Culture = culture
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return voiceName
            End Get
        End Property
    End Class

    Public Class InstalledVoice
        Private ReadOnly info As VoiceInfo

        Friend Sub New(ByVal info As VoiceInfo)
            Me.info = info
        End Sub

        Public ReadOnly Property VoiceInfo() As VoiceInfo
            Get
                Return info
            End Get
        End Property
    End Class

    Public Class SpeechSynthesizer
        Implements IDisposable

        ' Two voices in the current culture, so a voice list has a choice.
        Private Shared ReadOnly installed As New List(Of InstalledVoice) From {
            New InstalledVoice(New VoiceInfo("Stand-in Voice 1", CultureInfo.CurrentCulture)),
            New InstalledVoice(New VoiceInfo("Stand-in Voice 2", CultureInfo.CurrentCulture))}
        Private speakingRate As Integer = 0
        Private currentVoice As VoiceInfo = installed(0).VoiceInfo

        Public Property Volume As Integer = 100

        Public Property Rate() As Integer
            Get
                Return speakingRate
            End Get
            Set(ByVal value As Integer)
                If value < -10 OrElse value > 10 Then
                    Throw New ArgumentOutOfRangeException("value", "Rate must be from -10 to 10.")
                End If
                speakingRate = value
            End Set
        End Property

        Public ReadOnly Property Voice() As VoiceInfo
            Get
                Return currentVoice
            End Get
        End Property

        Public Sub SelectVoice(ByVal name As String)
            Dim found = installed.Find(Function(v) v.VoiceInfo.Name = name)
            If found Is Nothing Then
                Throw New ArgumentException("No installed voice is named " & name & ".", "name")
            End If
            currentVoice = found.VoiceInfo
        End Sub

        Public Function GetInstalledVoices(ByVal culture As CultureInfo) As ReadOnlyCollection(Of InstalledVoice)
            Return installed.FindAll(Function(v) v.VoiceInfo.Culture.Equals(culture)).AsReadOnly()
        End Function

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.WriteLine("[speech: {0}, rate {1}] {2}", currentVoice.Name, speakingRate, textToSpeak)
        End Sub

        ' Each text is written out whole as SpeakAsync is called, so nothing is left to cancel.
        Public Sub SpeakAsyncCancelAll()
        End Sub

        ' Holds no audio device or other resource, so there is nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
