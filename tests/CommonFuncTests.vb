''' <summary>
''' Checks CommonFunc's conversions: 25.4 mm and 100 printer units map onto each other to three
''' places, and text becomes Integer or Single, with empty text giving zero.
''' </summary>
Public Class CommonFuncTests

    <Fact>
    Public Sub MillimetresAndPrinterUnitsConvertBothWays()
        Assert.Equal(100.0!, CommonFunc.MMtoPrintUnit(25.4!), 3)
        Assert.Equal(25.4!, CommonFunc.PrintUnitToMM(100.0!), 3)
    End Sub

    <Fact>
    Public Sub TextToNumbersTakeGoodTextAndGiveZeroForEmpty()
        Assert.Equal(42, CommonFunc.TextToInteger("42"))
        Assert.Equal(0, CommonFunc.TextToInteger(""))
        Assert.Equal(2.5!, CommonFunc.TextToSingle(2.5!.ToString()))
        Assert.Equal(0.0!, CommonFunc.TextToSingle(""))
    End Sub

End Class
