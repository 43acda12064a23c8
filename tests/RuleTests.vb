''' <summary>
''' The rules that the calculations rest on, in ModuleJiHeFunction, ModuleSubAndFunction and
''' ModuleIni.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' Round shapes take diameters: Vqiu(4) expects 4/3·π·2³, Syuan(4) expects π·2², and
    ''' Vyuantai(4, 2, 3) expects π·3·(2² + 1² + 2·1)/3, a frustum of radii 2 and 1; the trailing 9
    ''' compares to nine decimal places.
    ''' </summary>
    <Fact>
    Public Sub VolumesAndAreasFollowTheirFormulas()
        Assert.Equal(24, Vchangfangti(2, 3, 4))
        Assert.Equal(Pi * 4 * 5, Vyuanzhu(4, 5), 9)
        Assert.Equal(Pi * (9 - 4) * 2, Vkongxinyuanzhu(6, 4, 2), 9)
        Assert.Equal(Pi, Vyuantai(2, 0, 3), 9)
        Assert.Equal(Pi * 3 * (4 + 1 + 2) / 3, Vyuantai(4, 2, 3), 9)
        Assert.Equal(4 / 3 * Pi * 8, Vqiu(4), 9)
        Assert.Equal(4 / 3 * Pi * 4, Vtuoqiu(4), 9)
        Assert.Equal(6, Schangfangti(2, 3))
        Assert.Equal(Pi * 4, Syuan(4), 9)
        Assert.Equal(Pi * 4 * 5, Syuanzhucemianji(4, 5), 9)
        Assert.Equal(Pi * 3 * 5, Syuantaicemianji(4, 2, 5), 9)
        Assert.Equal(4 * Pi * 4, Sqiubiaomianji(4), 9)
        Assert.Equal(2 * Pi * 2 * 1, Sqiuguanbiaomianji(4, 1), 9)
        Assert.Equal(Pi * 1.025, TuoYuanFengTouRongji(1, 0.025, 1.5), 9)
    End Sub

    <Fact>
    Public Sub InterpolationIsLinearAndEqualXGivesY1()
        ' With points (100, 147) and (150, 137), x = 130 gives 147 + (137 − 147)·30/50 = 141; the
        ' second case runs the same way with falling x, and equal x1 and x2 give y1, 147.
        Assert.Equal(141, ChaZhi(100, 150, 147, 137, 130))
        Assert.Equal(1.12, ChaZhi(1, 0.75, 1, 1.15, 0.8))
        Assert.Equal(147, ChaZhi(100, 100, 147, 137, 100))
    End Sub

    <Fact>
    Public Sub TemperatureBoundsBracketTheDesignTemperature()
        ' In these cases the bounds step by 50 up to 400 and by 25 above it; at or below the
        ' lowest step, or exactly on a step such as 450, both bounds match, and past 700 both give
        ' the over-limit text.
        Assert.Equal({"T20", "T20"}, {GetDownTemperatureBound(-10), GetUpTemperatureBound(-10)})
        Assert.Equal({"T100", "T150"}, {GetDownTemperatureBound(130), GetUpTemperatureBound(130)})
        Assert.Equal({"T350", "T400"}, {GetDownTemperatureBound(380), GetUpTemperatureBound(380)})
        Assert.Equal({"T400", "T425"}, {GetDownTemperatureBound(410), GetUpTemperatureBound(410)})
        Assert.Equal({"T450", "T450"}, {GetDownTemperatureBound(450), GetUpTemperatureBound(450)})
        Assert.Equal({"T675", "T700"}, {GetDownTemperatureBound(690), GetUpTemperatureBound(690)})
        Assert.Equal({"温度超限", "温度超限"}, {GetDownTemperatureBound(701), GetUpTemperatureBound(701)})
    End Sub

    <Fact>
    Public Sub LiquidHeadCountsFromFivePercentOfTheDesignPressure()
        ' A head of 0.04 is under 5% of 1.0 and is dropped; from 0.05 on it is added in full.
        Assert.Equal(1.0, CDbl(CalculationPressure(1.0, 0.04)))
        Assert.Equal(1.06, CDbl(CalculationPressure(1.0, 0.06)), 9)
        Assert.Equal(1.05, CDbl(CalculationPressure(1.0, 0.05)), 9)
    End Sub

    <Fact>
    Public Sub ThicknessIsCalculatedThenRoundedUpToAnEvenNominal()
        ' 1.6·1000 / (2·170·0.85 − 1.6) = 1600 / 287.4.
        Assert.Equal(1600 / 287.4, CalculatedThickness(1.6, 1000, 170, 0.85), 9)
        ' C1 is left out when under 0.25 and under 6% of the total.
        Assert.Equal(8, NormalThicknessCal(5.57, 0.2, 2))
        ' C1 is dropped here too: 5.0 + 2 is 7, which is odd, so it steps up to 8.
        Assert.Equal(8, NormalThicknessCal(5.0, 0.2, 2))
        ' A C1 of 0.25 or more is added: 5.57 + 0.3 + 2 gives 8, then stays even.
        Assert.Equal(8, NormalThicknessCal(5.57, 0.3, 2))
        ' An odd result steps up: 6.5 + 2 gives 9, then 10.
        Assert.Equal(10, NormalThicknessCal(6.5, 0, 2))
    End Sub

    <Fact>
    Public Sub IniValuesAreWrittenAndReadBackAndMissingOnesGiveTheDefault()
        ' A fresh name per run keeps the first read from finding an earlier run's values.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "rule-" & Guid.NewGuid().ToString() & ".rec")
        Try
            Assert.Equal("缺省", Getini("筒体数据", "材料", "缺省", file))
            Writeini("筒体数据", "材料", "16MnR", file)
            Writeini("主体设计参数", "设计压力", "1.6", file)
            ' Writing a key again replaces its line, which is why only two lines hold "=" at the
            ' end.
            Writeini("筒体数据", "材料", "20R", file)
            Assert.Equal("20R", Getini("筒体数据", "材料", "", file))
            Assert.Equal("1.6", Getini("主体设计参数", "设计压力", "", file))
            Assert.Equal("", Getini("筒体数据", "重量", "", file))
            Assert.Equal("x", Getini("没有的节", "材料", "x", file))
            Assert.Equal(2, IO.File.ReadAllLines(file).Count(Function(line) line.Contains("=")))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
