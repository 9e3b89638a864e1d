''' <summary>
''' Checks that clsSecurity returns its password and firm values for one exact developer name, and
''' returns a fixed mask when Developer is unset or set to any other name.
''' </summary>
Public Class SecurityTests
    Const MASK As String = "**************"

    <Fact>
    Public Sub AllowedDeveloperReadsPasswordAndFirm()
        Dim security As New clsSecurity
        security.Developer = "Contoso Developer"
        Assert.Equal("<DATA_SOURCE_PASSWORD>", CStr(security.DataSourcePassword))
        Assert.Equal("مؤسسة الواحة للتجارة", CStr(security.Firm))
        Assert.Equal("مؤسسة الواحة للتجارة", CStr(security.FirmEn))
    End Sub

    <Fact>
    Public Sub UnsetOrOtherDeveloperGetsMask()
        Dim security As New clsSecurity
        AssertMasked(security)
        ' This name differs from the allowed one only in letter case, so the test expects the name
        ' check to be case-sensitive.
        security.Developer = "contoso developer"
        AssertMasked(security)
    End Sub

    Private Sub AssertMasked(security As clsSecurity)
        Assert.Equal(MASK, CStr(security.DataSourcePassword))
        Assert.Equal(MASK, CStr(security.Firm))
        Assert.Equal(MASK, CStr(security.FirmEn))
    End Sub
End Class
