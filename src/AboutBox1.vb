''' <summary>
''' About box opened from each dialog's Help menu; it shows the product name and version that the
''' program's assembly carries.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' btnOK is both AcceptButton and CancelButton, so Enter and Esc also land here. The box is
    ''' opened with Show, so Close is what ends it.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
