''' <summary>
''' Plays the program's sounds, the WAV files in the program folder, while the Settings tab's
''' Sound box is checked.
''' </summary>
Public Class SoundClass
    Public Sub PlaySoundFile(ByVal Owner As Form1, ByVal FileName As String)
        If Owner.CheckBoxSound.Checked Then
            ' Play returns at once; PlaySync would wait on a machine with no sound device.
            Dim Player As New System.Media.SoundPlayer(Owner.myFolder + FileName)
            Player.Play()
        End If
    End Sub
End Class
