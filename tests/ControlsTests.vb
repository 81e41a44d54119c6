Imports System.Linq

Public Class ControlsTests

    <Fact>
    Public Sub MyControl_KeepsSliderBoxAndRawValueInStep()
        ' With scale 10 and one decimal place, the raw value is the shown value times 10. Raw 123
        ' shows as 12.3, and a box value of 45.6 gives raw 456.
        Using c As New MyControl
            c.CNTScale = 10
            c.CNumPoint = 1
            c.CNumMax = 999.9
            c.CNumMin = 0
            Dim slider = c.Controls.OfType(Of TrackBar)().Single()
            Dim box = c.Controls.OfType(Of NumericUpDown)().Single()

            ' Setting the raw value from code must move both the slider and the box. After that,
            ' the box and then the slider are each set by hand and must drive the other two.
            c.CTrackValue = 123
            Assert.Equal(123, slider.Value)
            Assert.Equal(12.3D, box.Value)

            box.Value = 45.6D
            Assert.Equal(456L, c.CTrackValue)
            Assert.Equal(456, slider.Value)

            slider.Value = 789
            Assert.Equal(789L, c.CTrackValue)
            Assert.Equal(78.9D, box.Value)
        End Using
    End Sub

    <Fact>
    Public Sub MyControl_ClampsToItsRangeWhicheverIsSetFirst()
        Using c As New MyControl
            Dim box = c.Controls.OfType(Of NumericUpDown)().Single()
            ' The raw value is set before the range. With max 300 and scale 10 it is clamped to
            ' 3000 (300 × 10). Raising the max to 999.9 must bring back the requested 5000, so the
            ' control keeps the asked value apart from the clamped one.
            c.CTrackValue = 5000
            c.CNTScale = 10
            c.CNumMin = 0
            c.CNumMax = 300
            Assert.Equal(3000L, c.CTrackValue)
            Assert.Equal(300D, box.Value)
            c.CNumMax = 999.9
            Assert.Equal(5000L, c.CTrackValue)
        End Using
    End Sub

    <Fact>
    Public Sub EditConfig_KeepsRawValueOverScaleChangeAndReportsItselfAsSender()
        Using c As New EditConfig_
            c.CTrackMin = -1000
            c.CTrackMax = 32000
            c.CNumMin = -1000
            c.CNumMax = 32000
            ' The raw value 500 is set before the scale. After scale 10 it must still be 500 and
            ' show as 50.0, rather than being rescaled.
            c.CValue = 500
            c.CNTScale = 10
            c.CNumPoint = 1
            Dim box = c.Controls.OfType(Of NumericUpDown)().Single()
            Assert.Equal(500L, c.CValue)
            Assert.Equal(50D, box.Value)

            Dim sender As Object = Nothing
            ' The lambda captures the sender so the test can check that the event reports the
            ' control itself, not its inner box.
            AddHandler c.CValueChange, Sub(s, e) sender = s
            box.Value = 49.5D
            Assert.Same(c, sender)
            Assert.Equal(495L, c.CValue)
        End Using
    End Sub

    <Fact>
    Public Sub Led_ShowsLitImageForSetBitAndUnlitForClearBit()
        Using pb As New PictureBox
            ' &H8 sets only bit 3, so lamp 3 is lit and its centre pixel is pure red. &HFFF7
            ' clears only bit 3, so the same lamp must turn grey (equal R, G and B).
            LedDisplayN_Red(pb, &H8US, 3)
            Assert.Equal(Color.Red.ToArgb(), CType(pb.Image, Bitmap).GetPixel(8, 8).ToArgb())

            LedDisplayN_Red(pb, &HFFF7US, 3)
            Dim px As Color = CType(pb.Image, Bitmap).GetPixel(8, 8)
            Assert.True(px.R = px.G AndAlso px.G = px.B, "unlit lamp is grey")
        End Using
    End Sub

End Class
