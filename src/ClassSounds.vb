''' <summary>
''' Plays one of eleven embedded sounds chosen by SoundSelector, but only while
''' FrmHangman.cOptions.bSounds is true, so the options toggle mutes every effect. Callers set
''' SoundSelector first and then call SoundEffects on the one shared SoundPlayer.
''' </summary>
Public Class ClassSounds
    'в этом классе собраны функции работы со звуками
    Public SoundsJH As New System.Media.SoundPlayer
    Public SoundSelector As Byte        'variable for select sound
    Sub SoundEffects()
        If FrmHangman.cOptions.bSounds = True Then
            ' A value above 10 keeps whatever Stream was set before.
            Select Case SoundSelector
                Case 0
                    SoundsJH.Stream = My.Resources.jh_loading
                Case 1
                    SoundsJH.Stream = My.Resources.jh_start_new_game
                Case 2
                    SoundsJH.Stream = My.Resources.jh_select_newgame_options
                Case 3
                    SoundsJH.Stream = My.Resources.jh_navigate_menu
                Case 4
                    SoundsJH.Stream = My.Resources.jh_attentions
                Case 5
                    SoundsJH.Stream = My.Resources.jh_error_letter
                Case 6
                    SoundsJH.Stream = My.Resources.jh_word_success
                Case 7
                    SoundsJH.Stream = My.Resources.jh_skip
                Case 8
                    SoundsJH.Stream = My.Resources.jh_loose
                Case 9
                    SoundsJH.Stream = My.Resources.jh_allword_success
                Case 10
                    SoundsJH.Stream = My.Resources.jh_level_up
            End Select
            ' Play returns at once and the sound continues in the background.
            SoundsJH.Play()
        End If
    End Sub
End Class
