Imports CutPlan

''' <summary>
''' Each check type's rule through its CDataJyouken class, as frmKentouMainBook.KentouDialogShow
''' reads it after OK: GetKoubai (slope text and minValue), GetJyouken (condition text, with the
''' PFormat formats), the not-entered case and, where the class has one, the out-of-range ErrNo.
''' Types 4 and 5 have no class: their fixed slope comes from DlgKentou04, run from the grid.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' The text GetKoubai returns when the input is outside the rule's table; ErrNo is then 1.
    ''' </summary>
    Private Const OutOfRange As String = "適用範囲を超えています"

    <Fact>
    Public Sub Type01_ClassAndCutHeightPickTheRowAndAHeightBetweenRowsIsOutOfRange()
        Dim j As New CDataJyouken01
        ' min starts at DBLNULL, so the tests can see whether GetKoubai left it untouched.
        Dim err As Integer, min As Double = DBLNULL
        ' No input gives an empty slope text, and min stays DBLNULL.
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal(DBLNULL, min)
        j.KubunIndex = 1 : j.Kirido = 8.0
        Assert.Equal("1：1.0～", j.GetKoubai(err, min))
        ' err widens to Double here, so both values are checked in one array: 0 and 1.0.
        Assert.Equal({0.0, 1.0}, {err, min})
        ' The cut height 8.0 prints as "8".
        Assert.Equal("地山区分：Ⅱ  切土高：8(m)", j.GetJyouken())
        ' A height of 7.95 m with class index 0 matches no row, so the result is the out-of-range
        ' text with ErrNo 1.
        j.KubunIndex = 0 : j.Kirido = 7.95
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))
        Assert.Equal(1, err)
    End Sub

    <Fact>
    Public Sub Type02_ClassificationAndSpringWaterGiveARangeAndItsLargerFigure()
        Dim j As New CDataJyouken02
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        j.BunruiIndex = 2                                       '中硬質しらす（植生工が容易）
        Assert.Equal("", j.GetKoubai(min))                     'spring water not chosen yet
        Assert.Equal(DBLNULL, min)
        j.WakimizuIndex = 1
        ' Both indexes are needed. min takes the larger figure of the range, 1.0 from 1：0.8～1：1.0.
        Assert.Equal("1：0.8～1：1.0", j.GetKoubai(min))
        Assert.Equal(1.0, min)
        ' The class the dialog's list and reference table name (中硬質), as the report prints it.
        Assert.Equal("分類：中硬質しらす  湧水：なし", j.GetJyouken())
        ' The report's hardness band follows the class as the reference table gives it.
        j.BunruiIndex = 4
        ' Index 4 yields both the class name and its hardness band.
        Assert.Equal({"硬質しらす", "30～33(mm)相当"}, {j.DoshituString, j.ShihyoukoudoString})
    End Sub

    <Fact>
    Public Sub Type03_SpringWaterGivesAbout05()
        Dim j As New CDataJyouken03
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        Assert.Equal(DBLNULL, min)
        ' Index 0 is 湧水 あり.
        j.WakimizuIndex = 0
        Assert.Equal("1：0.5程度", j.GetKoubai(min))
        Assert.Equal(0.5, min)
        Assert.Equal("湧水：あり", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Types04And05_GiveTheFixedRangeAndLeaveTheCondition()
        ' Book 1 row 3 (軽石層の検討, type 4) opens DlgKentou04, which has no condition of its own.
        Dim m = UI.NewProject()
        Dim shown As String = Nothing
        UI.Run(Sub()
                   m.Button3.PerformClick()
                   ' The form is pumped after Button3 so that the book form is active and drawn
                   ' before its grid is clicked.
                   UI.Pump()
                   Dim f = DirectCast(m.ActiveMdiChild, frmKentouMainBook)
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou04)
                                  shown = dlg.UcKoubaiBox.LblKoubai.Text
                                  dlg.OK_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 3, 0)                      'the row's 詳細検討 button
                   UI.Pump()
                   ' The private field mBookItem is read directly, since the result is checked
                   ' without going on to the list.
                   Dim item = DirectCast(UI.Field(f, "mBookItem"), CDataCommonBookItem).Item(4, 1)
                   Assert.Equal("1：1.0～1：1.5", shown)
                   Assert.Equal("1：1.0～1：1.5", item.KekkaKoubai)
                   ' minKoubai takes the larger figure of 1：1.0～1：1.5, as the classed types do.
                   Assert.Equal(1.5, item.minKoubai)
                   ' The condition text is empty, but InputData is still set, so the result counts
                   ' as entered.
                   Assert.Equal("", item.Jyouken)
                   Assert.True(item.InputData)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub Type06_RockClassAndHeightBandGiveARangeAndAnOpenBandPrintsItsLowerEndOnly()
        Dim j As New CDataJyouken06
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        Assert.Equal("", j.GetJyouken())
        j.KubunIndex = 1 : j.KiridoIndex = 3
        Assert.Equal("1：1.2～1：1.5", j.GetKoubai(min))
        ' min is the gentler end, 1.5.
        Assert.Equal(1.5, min)
        Assert.Equal("岩質区分：風化花崗岩  切土高(m)：30～50", j.GetJyouken())
        ' Band index 2 is open above: the condition prints "30～", and the class gives 1：0.6～1：0.8.
        j.KubunIndex = 3 : j.KiridoIndex = 2
        Assert.Equal("1：0.6～1：0.8", j.GetKoubai(min))
        Assert.Equal(0.8, min)
        Assert.Equal("岩質区分：未風化花崗岩  切土高(m)：30～", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type07_SchistosityOnlyNamesTheConditionClassAndBandGiveTheSlope()
        Dim j As New CDataJyouken07
        Dim min As Double = DBLNULL
        ' A height band alone gives nothing; the class is needed too.
        j.KiridoIndex = 1
        Assert.Equal("", j.GetKoubai(min))                     'class not chosen
        Assert.Equal(DBLNULL, min)
        j.HenriIndex = 0 : j.KubunIndex = 2
        ' For an open slope such as 1：1.2～, min is its only figure, 1.2.
        Assert.Equal("1：1.2～", j.GetKoubai(min))
        Assert.Equal(1.2, min)
        Assert.Equal("片理の発達状況：塊状  岩質区分：M3、S3  切土高(m)：10～20", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type08_ClassIIINeedsNoSecondClassTheOthersDo()
        Dim j As New CDataJyouken08
        Dim min As Double = DBLNULL
        ' Class index 1 (Ⅱ) needs the second class before any slope is given.
        j.Kubun1Index = 1 : j.KiridoIndex = 2
        Assert.Equal("", j.GetKoubai(min))                     'Ⅱ without A/B
        Assert.Equal(DBLNULL, min)
        j.Kubun2Index = 1
        Assert.Equal("1：1.4～", j.GetKoubai(min))
        Assert.Equal(1.4, min)
        ' The expected text ends with a space after "20～".
        Assert.Equal("岩質区分：ⅡB  切土高(m)：20～ ", j.GetJyouken())
        ' For class Ⅲ, Kubun2Index -1 (none chosen) still yields a slope and no A/B suffix.
        j.Kubun1Index = 2 : j.Kubun2Index = -1 : j.KiridoIndex = 0
        Assert.Equal("1：1.4～", j.GetKoubai(min))
        Assert.Equal("岩質区分：Ⅲ  切土高(m)：0～10", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type09_SeismicVelocityGivesTheSlopeAndASlowRockIsOutOfRange()
        Dim j As New CDataJyouken09
        Dim err As Integer, min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal("", j.GetJyouken())
        ' 1.7 km/sec gives 1：1.3～. The condition prints the velocity with two decimals as 1.70.
        j.daseihasokudo = 1.7
        Assert.Equal("1：1.3～", j.GetKoubai(err, min))
        Assert.Equal({0.0, 1.3}, {err, min})
        Assert.Equal("弾性波速度：1.70(km/sec)", j.GetJyouken())
        ' 0.5 km/sec is below the table, so the result is out of range with ErrNo 1.
        j.daseihasokudo = 0.5
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))
        Assert.Equal(1, err)
    End Sub

    <Fact>
    Public Sub Type10_CrackCoefficientGivesTheSlopeAndAboveOneIsOutOfRange()
        Dim j As New CDataJyouken10
        Dim err As Integer, min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal("", j.GetJyouken())
        j.KiretuKeisuu = 0.85
        Assert.Equal("1：1.3～", j.GetKoubai(err, min))
        Assert.Equal({0.0, 1.3}, {err, min})
        Assert.Equal("亀裂係数：0.85", j.GetJyouken())
        ' A coefficient of 1.05 is above 1, so the result is out of range.
        j.KiretuKeisuu = 1.05
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))
        Assert.Equal(1, err)
    End Sub

    <Fact>
    Public Sub Type11_ShirasuHardnessClassGivesTheSlope()
        Dim j As New CDataJyouken11
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        Assert.Equal(DBLNULL, min)
        ' Index 2 prints 硬度27(mm)以下, whereas the index 1 used by OpenList prints 以上.
        j.KubunIndex = 2
        Assert.Equal("1：0.6～", j.GetKoubai(min))
        Assert.Equal(0.6, min)
        Assert.Equal("中硬質しらす(硬度27(mm)以下)相当", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type12_ClassAndSecondClassPickTheColumn()
        Dim j As New CDataJyouken12
        Dim min As Double = DBLNULL
        j.Kubun1Index = 1 : j.KiridoIndex = 1
        Assert.Equal("", j.GetKoubai(min))                     'Ⅱ without A/B
        Assert.Equal(DBLNULL, min)
        ' Kubun2Index 0 adds A to the class, giving ⅡA.
        j.Kubun2Index = 0
        Assert.Equal("1：1.6～", j.GetKoubai(min))
        Assert.Equal(1.6, min)
        Assert.Equal("岩質区分：ⅡA  切土高(m)：10～20", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type13_ClassAndHeightBandGiveTheSlope()
        Dim j As New CDataJyouken13
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        Assert.Equal("", j.GetJyouken())
        j.KubunIndex = 2 : j.KiridoIndex = 2
        Assert.Equal("1：1.4～", j.GetKoubai(min))
        Assert.Equal(1.4, min)
        Assert.Equal("岩質区分：M3、S3  切土高(m)：20～", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type14_ClassAndHeightBandGiveTheSlope()
        Dim j As New CDataJyouken14
        Dim min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(min))
        Assert.Equal("", j.GetJyouken())
        j.KubunIndex = 1 : j.KiridoIndex = 1
        Assert.Equal("1：0.5～", j.GetKoubai(min))
        Assert.Equal(0.5, min)
        Assert.Equal("岩質区分：CM  切土高(m)：10～20", j.GetJyouken())
    End Sub

    <Fact>
    Public Sub Type15_ClassAndCutHeightPickTheRowAndTooHighIsOutOfRange()
        Dim j As New CDataJyouken15
        Dim err As Integer, min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal(DBLNULL, min)
        ' 12 m with class Ⅱ gives 1：1.2～, and the height prints without decimals.
        j.KubunIndex = 1 : j.Kirido = 12.0
        Assert.Equal("1：1.2～", j.GetKoubai(err, min))
        Assert.Equal({0.0, 1.2}, {err, min})
        Assert.Equal("岩質区分：Ⅱ  切土高：12(m)", j.GetJyouken())
        ' 50 m is above the table's heights.
        j.Kirido = 50
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))
        Assert.Equal(1, err)
    End Sub

    <Fact>
    Public Sub Type16_AlphaDashFromThetaAndAlphaIsRoundedAndPicksTheSlope()
        Dim j As New CDataJyouken16
        Dim err As Integer, min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal("", j.GetJyouken())
        j.Thita = 60 : j.Alpha = 45
        Assert.Equal("1：1.4～", j.GetKoubai(err, min))
        Assert.Equal({0.0, 1.4}, {err, min})
        ' α′ is rounded to one decimal: atan(0.5 × 1) = 26.565°, which rounds to 26.6. It falls in
        ' the 1.4 band.
        Assert.Equal(26.6, j.AlphaDash)                         'atan(cos60°·tan45°) = 26.57°
        Assert.Equal("θ：60(°) α：45(°)", j.GetJyouken())
        ' θ 10 and α 80 give atan(0.985 × 5.671) ≈ 79.85°, which is outside the bands.
        j.Thita = 10 : j.Alpha = 80
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))
        Assert.Equal(1, err)
    End Sub

    <Fact>
    Public Sub Type17_AlphaDashPicksFromItsOwnBands()
        Dim j As New CDataJyouken17
        Dim err As Integer, min As Double = DBLNULL
        Assert.Equal("", j.GetKoubai(err, min))
        Assert.Equal("", j.GetJyouken())
        j.Thita = 30 : j.Alpha = 45
        Assert.Equal("1：1.4～", j.GetKoubai(err, min))
        Assert.Equal({0.0, 1.4}, {err, min})
        ' θ 30 gives atan(0.866 × 1) = 40.89°, which rounds to 40.9 and falls in the 1.4 band of
        ' this rule.
        Assert.Equal(40.9, j.AlphaDash)
        j.Thita = 60
        Assert.Equal("1：1.8～", j.GetKoubai(err, min))          'α′ 26.6: 16's 1.4 band, 17's 1.8
        j.Thita = 80
        Assert.Equal(OutOfRange, j.GetKoubai(err, min))          'α′ 9.8
        Assert.Equal(1, err)
    End Sub
End Class
