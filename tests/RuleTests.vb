Imports NetTEMP16

''' <summary>The rules that readings rest on: decoding, the spike filter, smoothing and the range.</summary>
Public Class RuleTests
    Inherits FormTests

    Public Sub New()
        ' A00 reads 20.0 and no other sensor answers.
        MyBase.New("20.0")
    End Sub

    ''' <summary>
    ''' The bits are read as twelve bits in two's complement at 0.0625 a step: 000110010000 is 400,
    ''' giving 25, and 111101011000 is 3928 − 4096 = −168, giving −10.5. Bits after the twelfth are
    ''' ignored.
    ''' </summary>
    <Theory>
    <InlineData("000110010000", 25.0)>
    <InlineData("111101011000", -10.5)>
    <InlineData("111111111111", -0.0625)>
    <InlineData("0001100100001111", 25.0)>
    Public Sub TheLeadingBitGivesTheSign(ByVal bits As String, ByVal expected As Double)
        Assert.Equal(expected, form.getResualtTemp(bits))
    End Sub

    <Theory>
    <InlineData("101", 5.0)>
    <InlineData("", 0.0)>
    <InlineData("1x", -1.0)>
    Public Sub BinaryDigitsGiveTheirValueAndOthersMinusOne(ByVal bits As String, ByVal expected As Double)
        Assert.Equal(expected, form.Bin2Dec(bits))
    End Sub

    <Fact>
    Public Sub EachReadingMovesTheValueHalfway()
        ' The first read gives 20, and the next moves halfway to 24, giving 22.
        form.readTempreature(1)
        WriteSensors("24.0")
        Assert.Equal(22.0, form.readTempreature(1)(0))
    End Sub

    <Fact>
    Public Sub ASpikeEndingIn94IsReplacedSixTimesThenLetThrough()
        ' 85.9375 is replaced by the last value, 20, on six reads in a row, and the seventh
        ' accepts it and smooths it to 52.96875.
        form.readTempreature(1)
        WriteSensors("85.9375")
        For i As Integer = 1 To 6
            Assert.Equal(20.0, form.readTempreature(1)(0))
        Next
        Assert.Equal((20.0 + 85.9375) / 2, form.readTempreature(1)(0))
    End Sub

    <Fact>
    Public Sub AReadingOutsideMinus40To125RepeatsTheLastValue()
        form.readTempreature(1)
        WriteSensors("126.0", "--", "--", "--", "--", "--", "--", "--", "-45.0")
        ' At index 0, A00 reads 126, which is over 125, so 20 is kept. At index 1, B00 reads −45,
        ' which is under −40, and it has no earlier value, so it gives 0.
        Dim readings() As Double = form.readTempreature(1)
        Assert.Equal(20.0, readings(0))
        Assert.Equal(0.0, readings(1))
    End Sub
End Class
