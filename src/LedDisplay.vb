''' <summary>
''' Lamp routines of the display pages. Each shows the lit image of a lamp when bit "bit" of the
''' status word is set (BitDataN) and the unlit (*_Ulight) image when it is clear.
''' </summary>
Module LedDisplay

    Public Sub LedDisplayN_Green(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        If BitDataN(word, bit) Then
            pb.Image = My.Resources.Green_light
        Else
            pb.Image = My.Resources.Green_Ulight
        End If
    End Sub

    Public Sub LedDisplayN_Red(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        If BitDataN(word, bit) Then
            pb.Image = My.Resources.Red_light
        Else
            pb.Image = My.Resources.Red_Ulight
        End If
    End Sub

    Public Sub LedDisplayN_Yellow(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        If BitDataN(word, bit) Then
            pb.Image = My.Resources.Yellow_light
        Else
            pb.Image = My.Resources.Yellow_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Remote output button: shows the output state as a green lamp and enables the button again,
    ''' since the link-fault branch of the display timer disables it.
    ''' </summary>
    Public Sub LedDisplayN_Green_L(ByVal btn As Button, ByVal word As UShort, ByVal bit As Integer)
        btn.Enabled = True
        If BitDataN(word, bit) Then
            btn.Image = My.Resources.Green_light
        Else
            btn.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>Digital input: the green lamp lit for a closed input, unlit for an open one.</summary>
    Public Sub DigitalDisplayN(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        LedDisplayN_Green(pb, word, bit)
    End Sub

End Module
