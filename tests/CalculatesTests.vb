Imports AC_Calculator

Public Class CalculatesTests
    ''' <summary>
    ''' xUnit builds a new test-class instance per test, so these unparented controls start fresh,
    ''' and they go straight to Calculates.BtuCalculator without any form.
    ''' </summary>
    Private ReadOnly Meter As New TextBox, Persons As New TextBox, PC As New TextBox
    ''' <summary>
    ''' Seeded with "old" so a test can tell whether the calculation wrote a result or left the
    ''' label alone.
    ''' </summary>
    Private ReadOnly Result As New Label With {.Text = "old"}

    ' Returns the caption of the message the calculation showed, or Nothing.
    Private Function Calculate(area$, persons$, pcs$, Optional topFloor As Boolean = False, Optional asle19 As Boolean = False) As String
        Meter.Text = area
        Me.Persons.Text = persons
        PC.Text = pcs
        ' Opened closes any modal message so bad input cannot block the test; its returned caption
        ' is how a test detects that a message appeared.
        Return Opened(Sub() Calculates.BtuCalculator(Meter, Result, topFloor, asle19, Me.Persons, PC), Sub(box) box.Close())
    End Function

    <Theory>
    <InlineData(False, False, "8000")>
    <InlineData(True, False, "9000")>
    <InlineData(False, True, "7000")>
    <InlineData(True, True, "7000")>
    Sub RateDependsOnTopFloorAndPrinciple19(topFloor As Boolean, asle19 As Boolean, expected As String)
        ' With area 20 and no persons or computers the result is area times a rate: 400 gives
        ' 8000, 450 on a top floor gives 9000, and 350 with asle19 set gives 7000 even on a top
        ' floor.
        Assert.Null(Calculate("20", "0", "0", topFloor, asle19))
        Assert.Equal(expected, Result.Text)
    End Sub

    <Theory>
    <InlineData("0", "0", "0")>
    <InlineData("20", "x", "0")>
    <InlineData("20", "-1", "0")>
    <InlineData("20", "0", "x")>
    <InlineData("20", "0", "-1")>
    Sub BadInputShowsMessageAndKeepsResult(area$, persons$, pcs$)
        ' Zero area, and counts that are non-numeric or negative, each raise an "Information"
        ' message instead of a result.
        Assert.Equal("Information", Calculate(area, persons, pcs))
        Assert.Equal("old", Result.Text)
    End Sub

    <Fact>
    Sub EmptyCountsBecomeZero()
        Assert.Null(Calculate("20", "", ""))
        ' Empty count boxes are written back as "0" and treated as zero.
        Assert.Equal("0", Persons.Text)
        Assert.Equal("0", PC.Text)
        Assert.Equal("8000", Result.Text)
    End Sub
End Class
