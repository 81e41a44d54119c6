''' <summary>
''' Help > About: the program name and version.
''' </summary>
Public Class Frm_About
    Private Sub Frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set before the language branch, so the product name reads the same in both languages.
        LabelProductName.Text = My.Application.Info.ProductName
        ' Only InitValue(1) equal to 1 picks English; any other value, including 0, falls through
        ' to the Chinese text.
        If InitValue(1) = 1 Then
            Me.Text = "About"
            LabelVersion.Text = "Version: V" & My.Application.Info.Version.ToString
            OKButton.Text = "Ok(&O)"
        Else
            Me.Text = "关于"
            LabelVersion.Text = "版本：V" & My.Application.Info.Version.ToString
            OKButton.Text = "确定(&O)"
        End If
    End Sub
End Class
