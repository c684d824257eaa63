Public Class JobTests

    <Fact>
    Public Sub RaisedErrorCodeIsMatchedByNumber()
        Dim number As Integer
        Try
            Err.Raise(ERR_READFLAGSTATUS)
        Catch
            number = Err.Number
        End Try
        Assert.Equal(ERR_READFLAGSTATUS, number)
    End Sub

    <Fact>
    Public Sub PanelTypeConvertsFromModelCodeAndBackApartFromProductId()
        Dim panel As ePanelType = CType(56, ePanelType)
        Assert.Equal("pnlEZ200", panel.ToString())
        Assert.Equal(56, CInt([Enum].Parse(GetType(ePanelType), "pnlEZ200")))
        Assert.Equal(59, CInt(ePanelType.pnlEZ300))
        Assert.Equal(47, CInt(eProductID.prodEZ300))
    End Sub

    <Fact>
    Public Sub SharedIStringIsOneInstance()
        Dim first As Object = RpsTLBIString_definst
        Assert.IsType(Of NET_RpsTLB.IString)(first)
        Assert.Same(first, RpsTLBIString_definst)
    End Sub

End Class
