''' <summary>
''' Checks the spinner's public behaviour through its child controls, which are looked up by the
''' names "lblSpinner" and "numUpDown". The label shows "Unlimited" for 0 and the number otherwise.
''' A value outside the limits throws ArgumentOutOfRangeException and leaves both value and label
''' unchanged. The default limits are 0 and 365, and narrowing a limit pulls the value in: 200
''' becomes 100 when Maximum drops to 100, and 0 becomes 5 when Minimum rises to 5. Pressing the
''' inner box's buttons moves the value 0 to 1 and back, with the label following.
''' </summary>
Public Class rbSpinnerTests

    <Fact>
    Public Sub ValueShowsNumberOrUnlimited()
        Dim spinner As New Spinner.rbSpinner()
        Assert.Equal("Unlimited", spinner.Controls("lblSpinner").Text)
        spinner.Value = 0
        Assert.Equal("Unlimited", spinner.Controls("lblSpinner").Text)
        spinner.Value = 7
        Assert.Equal(7, spinner.Value)
        Assert.Equal("7", spinner.Controls("lblSpinner").Text)
    End Sub

    <Fact>
    Public Sub ValueOutsideLimitsThrowsAndKeepsLabel()
        Dim spinner As New Spinner.rbSpinner()
        spinner.Value = 12
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() spinner.Value = 366)
        Assert.Equal(12, spinner.Value)
        Assert.Equal("12", spinner.Controls("lblSpinner").Text)
    End Sub

    <Fact>
    Public Sub LimitsMoveValueAndLabel()
        Dim spinner As New Spinner.rbSpinner()
        Assert.Equal(0, spinner.Minimum)
        Assert.Equal(365, spinner.Maximum)
        spinner.Value = 200
        spinner.Maximum = 100
        Assert.Equal(100, spinner.Maximum)
        Assert.Equal(100, spinner.Value)
        Assert.Equal("100", spinner.Controls("lblSpinner").Text)
        spinner.Value = 0
        spinner.Minimum = 5
        Assert.Equal(5, spinner.Minimum)
        Assert.Equal(5, spinner.Value)
        Assert.Equal("5", spinner.Controls("lblSpinner").Text)
    End Sub

    <Fact>
    Public Sub SpinningKeepsLabelInStep()
        Dim spinner As New Spinner.rbSpinner()
        Dim box = CType(spinner.Controls("numUpDown"), NumericUpDown)
        box.UpButton()
        Assert.Equal(1, spinner.Value)
        Assert.Equal("1", spinner.Controls("lblSpinner").Text)
        box.DownButton()
        Assert.Equal("Unlimited", spinner.Controls("lblSpinner").Text)
    End Sub

End Class
