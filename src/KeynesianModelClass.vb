' Runs an iterative macroeconomic simulation: callers set A, K, MoneySupply, PriceRateChange, the
' base-period scaled income and the termination percentage, then call RunModel. RunModel derives
' the base-period interest rate, national income and inflation from a zero price level. It then
' feeds each period's inflation into the price level, recomputes the other values and appends one
' PeriodStructure per period to a list. PeriodCount and PeriodData read that list back, and
' SystemFailure reports whether scaled income passed the failure threshold. Reinitialize discards
' the recorded periods without touching the inputs.
Imports System.Math

Public Class KeynesianModelClass

    ''' <summary>
    ''' Limit on the absolute scaled national income; once a period exceeds it, RunModel sets the
    ''' failure flag and stops.
    ''' </summary>
    Private Const FailureThreshhold As Decimal = 1000000
    ''' <summary>
    ''' Indexes the two-slot state arrays: slot 0 holds the starting values and slot 1 the values of
    ''' the period currently being iterated.
    ''' </summary>
    Enum TimeFrame As Long
        BasePeriod = 0
        ShortRun
    End Enum
    Structure PeriodStructure
        Public TimePeriod As Long
        Public NationalIncome As Decimal
        Public NationalIncomeScaled As Decimal
        Public Inflation As Decimal
        Public InterestRate As Decimal
        Public PriceLevel As Decimal
    End Structure

    ''' <summary>
    ''' Holds one PeriodStructure per simulated period, in the order computed.
    ''' </summary>
    Private mList As New ArrayList
    Private mInflation(TimeFrame.ShortRun) As Decimal
    Private mInterestRate(TimeFrame.ShortRun) As Decimal
    Private mMoneySupply As Decimal
    Private mNationalIncome(TimeFrame.ShortRun) As Decimal
    Private mPriceLevel(TimeFrame.ShortRun) As Decimal
    Private mA As Decimal = 0.5
    Private mK As Decimal = 100
    Private mPriceRateChange As Decimal
    Private mNationalIncomeScaled(TimeFrame.ShortRun) As Decimal
    ''' <summary>
    ''' Multiplier that maps raw national income onto the caller's scale; RunModel derives it from
    ''' the base period.
    ''' </summary>
    Private mNationalIncomeScaleFactor As Decimal
    ''' <summary>
    ''' Percentage of the base scaled income below which the iteration stops.
    ''' </summary>
    Private mNationalIncomeScaleTerminate As Decimal

    Private mPeriodCount As Long
    Private mSystemFailure As Boolean

    Property A() As Decimal
        Get
            Return (mA)
        End Get
        Set(ByVal Value As Decimal)
            mA = Value
        End Set
    End Property
    ''' <summary>
    ''' Default indexer, so model(TimeFrame.ShortRun) reads the inflation held in that slot.
    ''' </summary>
    Default Property Inflation(ByVal period As TimeFrame) As Decimal
        Get
            Return (mInflation(period))
        End Get
        Set(ByVal Value As Decimal)
            mInflation(period) = Value
        End Set
    End Property
    Property InterestRate(ByVal period As TimeFrame) As Decimal
        Get
            Return (mInterestRate(period))
        End Get
        Set(ByVal Value As Decimal)
            mInterestRate(period) = Value
        End Set
    End Property
    Property K() As Decimal
        Get
            Return (mK)
        End Get
        Set(ByVal Value As Decimal)
            mK = Value
        End Set
    End Property
    Property MoneySupply() As Decimal
        Get
            Return (mMoneySupply)
        End Get
        Set(ByVal Value As Decimal)
            mMoneySupply = Value
        End Set
    End Property
    Property NationalIncome(ByVal period As TimeFrame) As Decimal
        Get
            Return (mNationalIncome(period))
        End Get
        Set(ByVal Value As Decimal)
            mNationalIncome(period) = Value
        End Set
    End Property
    ''' <summary>
    ''' The caller must set the BasePeriod slot before RunModel, because that value is the target
    ''' the scale factor is fitted to.
    ''' </summary>
    Property NationalIncomeScaled(ByVal period As TimeFrame) As Decimal
        Get
            Return (mNationalIncomeScaled(period))
        End Get
        Set(ByVal Value As Decimal)
            mNationalIncomeScaled(period) = Value
        End Set
    End Property
    Property NationalIncomeScaleTerminate() As Decimal
        Get
            Return (mNationalIncomeScaleTerminate)
        End Get
        Set(ByVal Value As Decimal)
            mNationalIncomeScaleTerminate = Value
        End Set
    End Property
    ''' <summary>
    ''' Counts the recorded periods from the list rather than from mPeriodCount.
    ''' </summary>
    Public ReadOnly Property PeriodCount() As Long
        Get
            Return (mList.Count)
        End Get
    End Property
    Public ReadOnly Property PeriodData(ByVal index As Long) As PeriodStructure
        Get
            ' An out-of-range index returns a structure with every field zero instead of throwing.
            If index < mList.Count And index >= 0 Then
                Return (mList(CInt(index)))
            Else
                Return (New PeriodStructure)
            End If
        End Get
    End Property
    Property PriceRateChange() As Decimal
        Get
            Return (mPriceRateChange)
        End Get
        Set(ByVal Value As Decimal)
            mPriceRateChange = Value
        End Set
    End Property
    Public ReadOnly Property SystemFailure() As Boolean
        Get
            Return (mSystemFailure)
        End Get
    End Property
    ''' <summary>
    ''' Returns |desired / actual|, for example 100 / 0.6667 gives 150; a zero income yields 0,
    ''' which makes every scaled value 0.
    ''' </summary>
    Private Function ComputeScaleFactor(ByVal nationalIncome As Decimal, ByVal desiredNationalIncome As Decimal) As Decimal
        If nationalIncome = 0 Then
            Return (0)
        Else
            Return Abs(desiredNationalIncome / nationalIncome)
        End If
    End Function
    ''' <summary>
    ''' Example: A=0.5, K=100, MoneySupply=100 and PriceRateChange=0.5 give a base rate of
    ''' (0-100)/100 = -1, an income of 0.5/0.75 ≈ 0.667 and an inflation of ≈ 0.333. With a scaled
    ''' base of 100 the factor is 150, and period 1 gives price 0.333, rate ≈ -0.9967, income ≈
    ''' 0.664 and scaled ≈ 99.67. Decimal division throws DivideByZeroException when K is 0 or
    ''' A*PriceRateChange is 1.
    ''' </summary>
    Public Sub RunModel()
        ' initialize price level to 0
        mPriceLevel(TimeFrame.BasePeriod) = 0
        ' initialize period count
        mPeriodCount = 0
        ' clear all previous results
        mList.Clear()
        ' set system failure flag
        mSystemFailure = False
        ' compute base line interest rate
        mInterestRate(TimeFrame.BasePeriod) = (mPriceLevel(TimeFrame.BasePeriod) - mMoneySupply) / mK
        ' compute base national income
        mNationalIncome(TimeFrame.BasePeriod) = (-mA * mInterestRate(TimeFrame.BasePeriod)) / (1 - (mA * mPriceRateChange))
        mInflation(TimeFrame.BasePeriod) = mPriceRateChange * mNationalIncome(TimeFrame.BasePeriod)
        ' compute the national income scale factor so that along the price level
        mNationalIncomeScaleFactor = ComputeScaleFactor(mNationalIncome(TimeFrame.BasePeriod), NationalIncomeScaled(TimeFrame.BasePeriod))
        Dim period As Long
        Dim again As Boolean
        Dim [structure] As PeriodStructure
        ' Absolute stopping level; for example, a scaled base of 100 with a terminate value of 10
        ' gives 10.
        Dim scaleTerminate As Decimal = (mNationalIncomeScaled(TimeFrame.BasePeriod) * mNationalIncomeScaleTerminate) / 100
        ' The short-run slot starts from the base values, so the first loop pass advances from
        ' them.
        mPriceLevel(TimeFrame.ShortRun) = mPriceLevel(TimeFrame.BasePeriod)
        mInterestRate(TimeFrame.ShortRun) = mInterestRate(TimeFrame.BasePeriod)
        mNationalIncome(TimeFrame.ShortRun) = mNationalIncome(TimeFrame.BasePeriod)
        mInflation(TimeFrame.ShortRun) = mInflation(TimeFrame.BasePeriod)
        again = True
        While again  ' loop until equilibrium reached
            period += 1
            ' The price level accumulates the previous period's inflation, which in turn drives
            ' the rate and income changes.
            mPriceLevel(TimeFrame.ShortRun) += mInflation(TimeFrame.ShortRun)
            ' compute short run interest rate
            mInterestRate(TimeFrame.ShortRun) = (mPriceLevel(TimeFrame.ShortRun) - mMoneySupply) / mK
            ' compute short run national income
            mNationalIncome(TimeFrame.ShortRun) = (-mA * mInterestRate(TimeFrame.ShortRun)) / (1 - (mA * mPriceRateChange))
            mInflation(TimeFrame.ShortRun) = mPriceRateChange * mNationalIncome(TimeFrame.ShortRun)
            mNationalIncomeScaled(TimeFrame.ShortRun) = mNationalIncome(TimeFrame.ShortRun) * mNationalIncomeScaleFactor
            [structure].TimePeriod = period
            [structure].NationalIncome = mNationalIncome(TimeFrame.ShortRun)
            [structure].PriceLevel = mPriceLevel(TimeFrame.ShortRun)
            [structure].Inflation = mInflation(TimeFrame.ShortRun)
            [structure].NationalIncomeScaled = mNationalIncomeScaled(TimeFrame.ShortRun)
            [structure].InterestRate = mInterestRate(TimeFrame.ShortRun)
            ' The period is recorded before either stop test, so the final converged or failing
            ' period is in the list.
            mList.Add([structure])
            ' With a zero scale factor, scaled income is always 0, so the run ends after one
            ' period whenever scaleTerminate is nonzero.
            If Abs(mNationalIncomeScaled(TimeFrame.ShortRun)) < Abs(scaleTerminate) Then
                again = False
                mPeriodCount = period
            End If

            If Abs(mNationalIncomeScaled(TimeFrame.ShortRun)) > FailureThreshhold Then
                mSystemFailure = True
                Exit While
            End If

        End While

    End Sub
    ''' <summary>
    ''' The inputs and state arrays keep their values, so a later RunModel reuses the same
    ''' parameters.
    ''' </summary>
    Public Sub Reinitialize()
        ' clear the last results
        mList.Clear()
        mPeriodCount = 0
        mSystemFailure = False
    End Sub

    Public Sub New()
    End Sub
End Class
