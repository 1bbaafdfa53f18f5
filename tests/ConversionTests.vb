''' <summary>
''' Checks the register conversions without a probe: signed and unsigned 16-bit values with a
''' divisor, a float split over two registers, and range values decoded by their output.
''' </summary>
Public Class ConversionTests

    <Fact>
    Public Sub RegistersAreSixteenBitTwosComplementOrUnsigned()
        Assert.Equal("-5.2", GetSignedValue(65484, DivBy.DIV_10))
        Assert.Equal("3276.7", GetSignedValue(32767, DivBy.DIV_10))
        ' 32768 has the sign bit set, so it reads as 32768 - 65536 = -32768, which is -3276.8
        ' after dividing by 10.
        Assert.Equal("-3276.8", GetSignedValue(32768, DivBy.DIV_10))
        Assert.Equal("6548.4", GetUnSignedValue(65484, DivBy.DIV_10))
        Assert.Equal("0.453", GetUnSignedValue(453, DivBy.DIV_1000))
        Assert.Equal(65484, ConvertValue(-5.2, 10))
        Assert.Equal(235, ConvertValue(23.5, 10))
        Assert.Equal(425, ConvertValueUnsigned(42.5, 10))
    End Sub

    <Fact>
    Public Sub FloatComesFromTwoRegistersHighWordFirst()
        Assert.Equal("2548.1", ConvertRegsToSingle(&H451F, &H419A))
    End Sub

    <Fact>
    Public Sub RangeRegistersDecodeByTheOutputTheyBelongTo()
        Assert.Equal("90.5", GetHiLoValues(classHS3.OutPut.RH, 905))
        ' 65411 is -125 in two's complement, so temperature reads it signed and divided by 10, and
        ' enthalpy does the same.
        Assert.Equal("-12.5", GetHiLoValues(classHS3.OutPut.TEMP, 65411))
        Assert.Equal("-12.5", GetHiLoValues(classHS3.OutPut.ENTHALPY, 65411))
        Assert.Equal("0.75", GetHiLoValues(classHS3.OutPut.WATERACT, 750))
        Assert.Equal("40000", GetHiLoValues(classHS3.OutPut.WVP_WATER, 40000))
    End Sub

End Class
