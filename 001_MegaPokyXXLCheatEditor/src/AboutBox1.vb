''' <summary>
''' Sets the about box's title and product label from the application's assembly info when it loads.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Info über " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()
    End Sub

End Class
