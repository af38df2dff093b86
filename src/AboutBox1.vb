Option Strict Off
Option Explicit On
''' <summary>
''' バージョン情報。製品名とバージョンは My.Application.Info (PelneRa.vbproj の Product と Version) から表示する。
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        L_product.Text = My.Application.Info.ProductName
        L_version.Text = "バージョン " & My.Application.Info.Version.ToString
    End Sub

End Class
