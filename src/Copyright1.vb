Public Class Copyright1

    Private Sub Copyright1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read from the program's own assembly information, not from the process that hosts it.
        Dim info As New ApplicationServices.AssemblyInfo(GetType(Copyright1).Assembly)
        lblProdukt.Text = info.ProductName
        lblVersion.Text = "Version " & info.Version.ToString
        lblCopyright.Text = info.Copyright
    End Sub

End Class
