''' <summary>
''' Fills the About window's title, labels and description from the application's assembly
''' information each time the window loads.
''' </summary>
Public Class AboutBox
    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.ProductName
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub
End Class
