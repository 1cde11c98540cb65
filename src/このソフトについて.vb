''' <summary>
''' About this software: shows the product name and version of the program.
''' </summary>
Public Class このソフトについて

    Private Sub このソフトについて_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()
    End Sub
End Class
