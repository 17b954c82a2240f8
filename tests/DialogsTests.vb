Public Class DialogsTests

    <Fact>
    Public Sub AboutBox_ShowsProductAndLicenceCodeLine()
        Using Box As New belviBex.belvibex_AboutBox
            Box.Show()
            Assert.Equal(My.Application.Info.ProductName, Box.LabelProductName.Text)
            Assert.Equal("0-0-0-0-0-0-0-0", Box.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SimplConnectLink_GivesFixedLinksSettingsAndFallback()
        Assert.Equal("https://tva.tax.gov.ma/tva/#/login", belviBex.Simpl_Connect_Link("TVA", "IN"))
        Assert.Equal("https://r-entreprise.tax.gov.ma/rechercheentreprise/", belviBex.Simpl_Connect_Link("RECHERCHEENTREPRISE", ""))
        Assert.Equal("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices", belviBex.Simpl_Connect_Link("XYZ", "IN"))
    End Sub
End Class
