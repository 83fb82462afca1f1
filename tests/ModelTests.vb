Imports project

Public Class RationalAdaptiveModelTests

    ''' <summary>
    ''' These parameters reproduce the numbers the form tests read from the Expectations tab with
    ''' its defaults.
    ''' </summary>
    Private Function DefaultModel() As RationalAdaptiveModelClass
        Dim model As New RationalAdaptiveModelClass
        model.A = 0.5
        model.C = 0.4
        model.B = 4
        model.GrowthMoneySupply = 3
        model.GrowthMoneySupplyNew = 1
        model.PrecisionTerminate = 0.001
        Return model
    End Function

    <Fact>
    Public Sub AdaptiveRunConvergesSlowlyToTheNewGrowth()
        Dim model As RationalAdaptiveModelClass = DefaultModel()
        model.RunModel(RationalAdaptiveModelClass.Model.Adaptive)

        ' Here 1 + a*c = 1.2. The inflation gap to the new growth shrinks from 2 to 1.66667 to
        ' 1.38889, dividing by 1.2 each period. Unemployment 4.83333 is 4 + 0.5 × 1.66667.
        Assert.Equal(2.66667, model.PeriodData(0).Inflation, 5)
        Assert.Equal(-1.66667, model.PeriodData(0).Y, 5)
        Assert.Equal(4.83333, model.PeriodData(0).Unemployment, 5)
        Assert.Equal(2.38889, model.PeriodData(1).Inflation, 5)
        Assert.Equal(-1.38889, model.PeriodData(1).Y, 5)
        ' The run stops at the first period whose Y differs from the one before by less than
        ' 0.001. The last two assertions check that the pair just before it still differed by at
        ' least 0.001.
        Assert.Equal(33, model.PeriodCount)
        ' The largest absolute Y comes in the first period, 1.66667.
        Assert.Equal(1.66667, model.MaxNationalIncomeAbs, 5)
        Dim last As RationalAdaptiveModelClass.PeriodStructure = model.PeriodData(model.PeriodCount - 1)
        Assert.True(Math.Abs(last.Y - model.PeriodData(model.PeriodCount - 2).Y) < 0.001)
        Assert.True(Math.Abs(model.PeriodData(model.PeriodCount - 2).Y - model.PeriodData(model.PeriodCount - 3).Y) >= 0.001)
    End Sub

    <Fact>
    Public Sub RationalRunJumpsToTheNewGrowthAndEndsAfterTwoPeriods()
        Dim model As RationalAdaptiveModelClass = DefaultModel()
        model.RunModel(RationalAdaptiveModelClass.Model.Rational)

        ' Y is 0 from the start, so the second period repeats it and ends the run.
        Assert.Equal(2, model.PeriodCount)
        For index As Long = 0 To 1
            Assert.Equal(1, model.PeriodData(index).Inflation, 10)
            Assert.Equal(0, model.PeriodData(index).Y, 10)
            Assert.Equal(4, model.PeriodData(index).Unemployment, 10)
        Next
        ' Every Y is 0, so the largest absolute value is 0 as well.
        Assert.Equal(0, model.MaxNationalIncomeAbs)
    End Sub

    <Fact>
    Public Sub RunEndsWhenGrowthIsLostOrPastTheBound()
        ' 1 + a*c = 0.5 doubles the gap to the new growth every period.
        Dim model As RationalAdaptiveModelClass = DefaultModel()
        ' With a = 0.5, a C of -1 makes 1 + a*c = 0.5.
        model.C = -1
        model.RunModel(RationalAdaptiveModelClass.Model.Adaptive)
        ' The run stops at the first period whose absolute Y passes one million; the period before
        ' it is still within that bound.
        Assert.True(Math.Abs(model.PeriodData(model.PeriodCount - 1).Y) > 1000000)
        Assert.True(Math.Abs(model.PeriodData(model.PeriodCount - 2).Y) <= 1000000)

        ' 1 + a*c = 0 with expected inflation equal to the new growth gives 0 / 0.
        model.A = 1
        model.RunModel(RationalAdaptiveModelClass.Model.Rational)
        ' With A = 1, the NaN in Y stops the run after its first period.
        Assert.Equal(1, model.PeriodCount)
        Assert.True(Double.IsNaN(model.PeriodData(0).Y))
    End Sub

    <Fact>
    Public Sub PreserveKeepsTheRunApartFromLaterRuns()
        Dim model As RationalAdaptiveModelClass = DefaultModel()
        Assert.Empty(model.PreservedValues.List)

        model.RunModel(RationalAdaptiveModelClass.Model.Adaptive)
        ' Preserve copies the run's inputs and periods; the later rational run with growth 5
        ' leaves them unchanged.
        model.Preserve()
        model.GrowthMoneySupply = 5
        model.RunModel(RationalAdaptiveModelClass.Model.Rational)

        With model.PreservedValues
            Assert.Equal(0.5, .A)
            Assert.Equal(0.4, .C)
            Assert.Equal(4, .Unemployment)
            Assert.Equal(3, .GrowthMoneySupply)
            ' The kept Inflation of 3 equals the old growth, and the kept Unemployment of 4 equals
            ' B.
            Assert.Equal(3, .Inflation)
            Assert.Equal(1, .GrowthMoneySupplyNew)
            Assert.Equal(1.66667, .MaxNationalIncome, 5)
            ' All 33 periods of the adaptive run are kept.
            Assert.Equal(33, .List.Count)
            Assert.Equal(2.66667, CType(.List(0), RationalAdaptiveModelClass.PeriodStructure).Inflation, 5)
        End With
    End Sub
End Class

Public Class KeynesianModelTests

    <Fact>
    Public Sub ReinitializeClearsTheLastRun()
        Dim model As New KeynesianModelClass
        ' These are the same K and rate that make the form's run end in System Failure.
        model.K = 1
        model.MoneySupply = 10
        model.PriceRateChange = 1.9
        model.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod) = 100
        model.RunModel()
        Assert.True(model.SystemFailure)
        Assert.True(model.PeriodCount > 0)

        ' Reinitialize clears both the failure flag and the period count left by the last run.
        model.Reinitialize()
        Assert.False(model.SystemFailure)
        Assert.Equal(0, model.PeriodCount)
    End Sub
End Class
