''' <summary>
''' Lamp routines of the display pages. Each shows the lit image of a lamp when bit "bit" of the
''' status word is set (BitDataN) and the unlit (*_Ulight) image when it is clear.
''' </summary>
Module LedDisplay
    ' Loaded once: each My.Resources read makes a new bitmap, and the pages call these every tick.
    Private ReadOnly GreenLit As Image = My.Resources.Green_light
    Private ReadOnly GreenUnlit As Image = My.Resources.Green_Ulight
    Private ReadOnly RedLit As Image = My.Resources.Red_light
    Private ReadOnly RedUnlit As Image = My.Resources.Red_Ulight
    Private ReadOnly YellowLit As Image = My.Resources.Yellow_light
    Private ReadOnly YellowUnlit As Image = My.Resources.Yellow_Ulight

    Public Sub LedDisplayN_Green(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        pb.Image = If(BitDataN(word, bit), GreenLit, GreenUnlit)
    End Sub

    Public Sub LedDisplayN_Red(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        pb.Image = If(BitDataN(word, bit), RedLit, RedUnlit)
    End Sub

    Public Sub LedDisplayN_Yellow(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        pb.Image = If(BitDataN(word, bit), YellowLit, YellowUnlit)
    End Sub

    ''' <summary>
    ''' Remote output button: shows the output state as a green lamp and enables the button again,
    ''' since the link-fault branch of the display timer disables it.
    ''' </summary>
    Public Sub LedDisplayN_Green_L(ByVal btn As Button, ByVal word As UShort, ByVal bit As Integer)
        btn.Enabled = True
        btn.Image = If(BitDataN(word, bit), GreenLit, GreenUnlit)
    End Sub

    ''' <summary>Digital input: the green lamp lit for a closed input, unlit for an open one.</summary>
    Public Sub DigitalDisplayN(ByVal pb As PictureBox, ByVal word As UShort, ByVal bit As Integer)
        LedDisplayN_Green(pb, word, bit)
    End Sub

End Module
