''' <summary>
''' About window, opened by Form1's about button. Its label names the program and its version.
''' </summary>
Public Class frmabout

    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblabout.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString
    End Sub
End Class
