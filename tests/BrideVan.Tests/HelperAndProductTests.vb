Imports System.Drawing
Imports System.IO
Imports System.Runtime.Serialization
Imports PelriRel

''' <summary>Colour and number helpers, and product access and program records.</summary>
Public Class HelperAndProductTests

    <Fact>
    Public Sub ColoursAndNumberFormats()
        Dim green As Color = ColorHelper.ColorFromAhsb(255, 120, 1, 0.5)

        Assert.Equal(Color.FromArgb(255, 0, 255, 0).ToArgb(), green.ToArgb())
        Assert.Equal(Color.FromArgb(255, 128, 128, 128).ToArgb(), ColorHelper.ColorFromAhsb(255, 200, 0, 0.5).ToArgb())
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() ColorHelper.ColorFromAhsb(255, 361, 1, 0.5))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() ColorHelper.ColorFromAhsb(256, 0, 1, 0.5))
        Assert.Equal(CByte(255), ColorHelper.RemoveTransparency(Color.FromArgb(10, 1, 2, 3)).A)

        Assert.Equal(4, cNumberHelper.GetPrecisionFromValueFormat("#,##0.00##"))
        Assert.Equal(1, cNumberHelper.GetPrecisionFromValueFormat("0.0"))
        Assert.Equal(0, cNumberHelper.GetPrecisionFromValueFormat("1.2.3"))
        Assert.Equal(3, cNumberHelper.GetPrecisionFromNumber("12.345"))
        Assert.Equal(0, cNumberHelper.GetPrecisionFromNumber("12"))
        Assert.Equal("en-US", cCultureHelp.GetUSCulture().Name)
    End Sub

    <Fact>
    Public Sub DelayedFeedIsIntradayOnMobileOnlyInCanadaAndUK()
        Assert.Equal(ProgramDataFeedType.Intraday, New PrimaryProduct(RegionCode.Canada, ProductTier.Premium, ProgramDataFeedType.Delayed).DataFeedTypeMobile)
        Assert.Equal(ProgramDataFeedType.Intraday, New PrimaryProduct(RegionCode.UK, ProductTier.Standard, ProgramDataFeedType.Delayed).DataFeedTypeMobile)
        Assert.Equal(ProgramDataFeedType.Delayed, New PrimaryProduct(RegionCode.US, ProductTier.Elite, ProgramDataFeedType.Delayed).DataFeedTypeMobile)
        Assert.Equal(ProgramDataFeedType.RealTime, New PrimaryProduct(RegionCode.Canada, ProductTier.Elite, ProgramDataFeedType.RealTime).DataFeedTypeMobile)
    End Sub

    <Fact>
    Public Sub ProductClaimCrossesTheWireWithItsPrivateSetters()
        Dim claim As New ProductAccessClaim(6, "US + Canada", Nothing, ProgramDataFeedType.Delayed)
        Dim serializer As New DataContractSerializer(GetType(ProductAccessClaim))
        Dim stream As New MemoryStream
        serializer.WriteObject(stream, claim)
        stream.Position = 0

        Dim back = DirectCast(serializer.ReadObject(stream), ProductAccessClaim)

        Assert.Equal(6, back.ProductMask)
        Assert.Equal("US + Canada", back.Description)
        Assert.Null(back.RegionCode)
        Assert.Equal(ProgramDataFeedType.Delayed, back.DataFeedType.Value)
    End Sub

    <Fact>
    Public Sub AutoTraderToggleIsAnExactMatch()
        Assert.True(New FeatureToggleDto(1, {"Charts", "AutoTrader"}).HasAutoTraderAccess)
        Assert.False(New FeatureToggleDto(1, {"autotrader"}).HasAutoTraderAccess)
        Assert.Throws(Of ArgumentNullException)(Function() New FeatureToggleDto(1, Nothing).HasAutoTraderAccess)
    End Sub

    <Fact>
    Public Sub TwoDigitDaysKeepQuotedText()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES", False)
        Try
            Assert.Equal("dd 'de' MMM", cCultureHelp.GetAbbrMonthDayFormat(True))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub BitSumTakesTheTopBit()
        Assert.Equal(Integer.MinValue Or 1, cBitSumBuilder.BuildBitSum(New List(Of Integer) From {0, 31}))
    End Sub

End Class
