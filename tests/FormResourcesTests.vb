Imports System.Linq

Public Class FormResourcesTests

    ''' <summary>
    ''' The eleven localized designers take every Location, Size and default Text from their .resx.
    ''' Each form must be created and shown, and in every panel or group box the visible controls
    ''' must have a size and must not cover one another.
    ''' </summary>
    <Fact>
    Public Sub EveryLocalizedFormOpensWithItsControlsLaidOut()
        ReDim IndataConfig(5132)
        ReDim ModConfig(5132)
        ReDim BitData(535)
        ReDim RealTimeData(900)
        RealTimeData(109) = 100
        InitValue(1) = "0"
        Dim asm = GetType(InPW).Assembly
        For Each name In {"Frm_AutoSync1", "Frm_Calibrate_VoltCurrent", "Frm_DefXY", "Frm_Display_电量", "Frm_Input",
                          "Frm_LoadLevels", "Frm_Local", "Frm_Output_Exp", "Frm_SyncCheck", "InPW", "UserRights"}
            Dim page = CType(Activator.CreateInstance(asm.GetType("IXVAVIK." & name, True)), Control)
            Dim host = TryCast(page, Form)
            If host Is Nothing Then
                host = New Form
                host.Controls.Add(page)
            End If
            Try
                host.Show()
                ' Some pages fill their lists from a 1 ms timer after Load, as a user sees them.
                Dim shown As Date = Now
                Do
                    Application.DoEvents()
                Loop Until Now > shown.AddMilliseconds(300)
                AssertLaidOut(name, page)
            Finally
                host.Close()
                host.Dispose()
            End Try
        Next
    End Sub

    Private Sub AssertLaidOut(form As String, parent As Control)
        Dim kids = parent.Controls.Cast(Of Control)().Where(Function(k) k.Visible).ToList()
        For Each k In kids
            Assert.True(k.Width > 0 AndAlso k.Height > 0, form & "." & k.Name & " has no size")
            For Each other In kids
                Assert.False(other IsNot k AndAlso k.Bounds.IntersectsWith(other.Bounds), form & ": " & k.Name & " overlaps " & other.Name)
            Next
            If TypeOf k Is Panel OrElse TypeOf k Is GroupBox Then AssertLaidOut(form, k)
        Next
    End Sub

End Class
