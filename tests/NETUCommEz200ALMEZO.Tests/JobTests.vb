''' <summary>
''' Checks the error-code constants, the panel-type enum and the shared IString instance. One test
''' raises a code through Err and reads it back. Another reads every public static field of
''' modErrorList by reflection, rejects duplicate values and checks that each flag code is 18 above
''' its panel code.
''' </summary>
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
    Public Sub ErrorCodesAreDistinctAndFlagIsBasePlus18()
        Dim names As New Dictionary(Of Decimal, String)
        For Each field As FieldInfo In GetType(modErrorList).GetFields(BindingFlags.Public Or BindingFlags.Static)
            ' CDec turns every constant into a Decimal, so one dictionary key type serves all
            ' fields.
            Dim value As Decimal = CDec(field.GetValue(Nothing))
            Dim other As String = Nothing
            ' TryGetValue fills other with the name of the earlier field, so a clash names both
            ' fields before Add could throw on the duplicate key.
            Assert.False(names.TryGetValue(value, other), $"{field.Name} shares {value} with {other}")
            names.Add(value, field.Name)
        Next
        Assert.Equal(ERR_DEFINEPANELPNL + 18, ERR_DEFINEFLAGSPNL)
        Assert.Equal(ERR_DISPLAYPANELSTATUS + 18, ERR_DISPLAYFLAGSTATUS)
        Assert.Equal(ERR_READPANELSTATUS + 18, ERR_READFLAGSTATUS)
        Assert.Equal(ERR_SENDREQPANELSTATUS + 18, ERR_SENDREQFLAGTATUS)
        Assert.Equal(ERR_PANELSTATUSSEND + 18, ERR_FLAGSTATUSSEND)
    End Sub

    <Fact>
    Public Sub PanelTypeConvertsFromModelCodeAndBackApartFromProductId()
        ' 56 converts to pnlEZ200 and back. Panel and product numbers for EZ300 differ: 59 against
        ' 47.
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
        ' Same compares references, so two reads must return one object.
        Assert.Same(first, RpsTLBIString_definst)
    End Sub

End Class
