' Lets the user pick an installed voice and a speaking rate, then save them and apply them to the
' main form's synthesizer. A private synthesizer holds the pending choices: loading the form fills
' the voice list and slider from saved settings, and the slider and list update that synthesizer.
' OK copies its rate and voice name into the settings, saves them, and applies them to Main.Talk.
' Cancel closes without saving.
Imports System.Speech.Synthesis
Imports System.Speech
Imports System.Collections.ObjectModel
Public Class Voice_Settings
    Dim pTalk As New SpeechSynthesizer
    ''' <summary>
    ''' Voices are filtered to the current UI culture, and the list is fixed when the form is
    ''' created.
    ''' </summary>
    Dim voices As ReadOnlyCollection(Of InstalledVoice) = pTalk.GetInstalledVoices(Globalization.CultureInfo.CurrentCulture)

    Private Sub GetInstalledVoices()
        ' Put together the list of installed voices
        For Each voice As InstalledVoice In voices
            ComboBox1.Items.Add(voice.VoiceInfo.Name)
        Next
        ' Display the current speaking rate of the speech synthesizer
        SpeedTrackBar.Value = My.Settings.Rate
    End Sub

    Private Sub Voice_Settings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call GetInstalledVoices()
        SpeedTrackBar.Value = My.Settings.Rate
        ' Sets the dialog's synthesizer, so OK saves the loaded rate even if the slider is never
        ' moved.
        Me.pTalk.Rate = SpeedTrackBar.Value
        If SpeedTrackBar.Value = -1 Then
            Label3.Text = SpeedTrackBar.Value.ToString + " (Default)"
        Else
            Label3.Text = SpeedTrackBar.Value.ToString
        End If
    End Sub

    Private Sub SpeedTrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedTrackBar.Scroll
        pTalk.Rate = SpeedTrackBar.Value
        If SpeedTrackBar.Value = -1 Then
            Label3.Text = SpeedTrackBar.Value.ToString + " (Default)"
        Else
            Label3.Text = SpeedTrackBar.Value.ToString
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        For Each voice As InstalledVoice In voices
            ' Matches by displayed name rather than index, so the list order never has to line up
            ' with the collection.
            If (voice.VoiceInfo.Name = CStr(ComboBox1.SelectedItem)) Then
                pTalk.SelectVoice(voice.VoiceInfo.Name)
                Exit For
            End If
        Next
    End Sub

    Private Sub VCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCancelButton.Click
        Me.Close()
    End Sub

    Private Sub VOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VOKButton.Click
        My.Settings.Rate = pTalk.Rate
        My.Settings.Voice = pTalk.Volume
        ' If no voice was picked, this saves the synthesizer's default voice.
        My.Settings.Voice = pTalk.Voice.Name
        My.Settings.Save()

        ' An empty name skips SelectVoice, but the rate below is applied either way.
        If Not String.IsNullOrEmpty(My.Settings.Voice) Then
            Main.Talk.SelectVoice(My.Settings.Voice)
        End If
        Main.Talk.Rate = My.Settings.Rate
        Me.Close()
    End Sub


End Class
