Imports System.Math

Public Class RationalAdaptiveModelClass

    ''' <summary>
    ''' Bound on the absolute growth of national income; going past it ends the run.
    ''' </summary>
    Private Const FailureThreshhold As Double = 1000000
    Enum Model
        Adaptive
        Rational
    End Enum
    Structure PeriodStructure
        Public Unemployment As Double
        Public Y As Double
        Public Inflation As Double
    End Structure
    ''' <summary>
    ''' The inputs and periods of a run, kept by Preserve until the next Preserve.
    ''' </summary>
    Structure PreservedStructure
        Public A As Double
        Public C As Double
        Public Unemployment As Double
        Public GrowthMoneySupply As Double
        Public Inflation As Double
        Public GrowthMoneySupplyNew As Double
        Public MaxNationalIncome As Double
        Public List As ArrayList
    End Structure

    ''' <summary>
    ''' One boxed PeriodStructure per period after the intervention, cleared at the start of every
    ''' run; index 0 is period 1.
    ''' </summary>
    Private mList As New ArrayList
    Private mA As Double
    Private mB As Double
    Private mC As Double
    Private mGrowthMoneySupply As Double
    Private mGrowthMoneySupplyNew As Double
    Private mPrecisionTerminate As Double
    Private mMaxNationalIncomeAbs As Double
    Private mPreservedValues As PreservedStructure

    Property A() As Double
        Get
            Return (mA)
        End Get
        Set(ByVal Value As Double)
            mA = Value
        End Set
    End Property
    ''' <summary>
    ''' The long-run unemployment.
    ''' </summary>
    Property B() As Double
        Get
            Return (mB)
        End Get
        Set(ByVal Value As Double)
            mB = Value
        End Set
    End Property
    Property C() As Double
        Get
            Return (mC)
        End Get
        Set(ByVal Value As Double)
            mC = Value
        End Set
    End Property
    Property GrowthMoneySupply() As Double
        Get
            Return (mGrowthMoneySupply)
        End Get
        Set(ByVal Value As Double)
            mGrowthMoneySupply = Value
        End Set
    End Property
    Property GrowthMoneySupplyNew() As Double
        Get
            Return (mGrowthMoneySupplyNew)
        End Get
        Set(ByVal Value As Double)
            mGrowthMoneySupplyNew = Value
        End Set
    End Property
    Public ReadOnly Property MaxNationalIncomeAbs() As Double
        Get
            Return (mMaxNationalIncomeAbs)
        End Get
    End Property
    Public ReadOnly Property PeriodCount() As Long
        Get
            Return (mList.Count)
        End Get
    End Property
    ''' <summary>
    ''' An out-of-range index yields a new default PeriodStructure instead of raising an exception.
    ''' </summary>
    Public ReadOnly Property PeriodData(ByVal index As Long) As PeriodStructure
        Get
            If index < mList.Count And index >= 0 Then
                Return (mList(CInt(index)))
            Else
                Return (New PeriodStructure)
            End If
        End Get
    End Property
    Property PrecisionTerminate() As Double
        Get
            Return (mPrecisionTerminate)
        End Get
        Set(ByVal Value As Double)
            mPrecisionTerminate = Value
        End Set
    End Property
    Public ReadOnly Property PreservedValues() As PreservedStructure
        Get
            Return (mPreservedValues)
        End Get
    End Property

    ''' <summary>
    ''' Before the intervention the economy rests at inflation GrowthMoneySupply, growth 0 and
    ''' unemployment B; from period 1 money grows at GrowthMoneySupplyNew. Okun's law U - B = -A*Y
    ''' with the Phillips curve p = pe - C*(U - B) give p = (pe + A*C*m) / (1 + A*C).
    ''' </summary>
    Public Sub RunModel(ByVal expectations As Model)
        Dim [structure] As PeriodStructure
        Dim expectedInflation As Double
        Dim inflation As Double = mGrowthMoneySupply
        Dim previousY As Double = 0
        Dim again As Boolean = True

        ' clear all previous results
        mList.Clear()
        mMaxNationalIncomeAbs = 0
        While again
            If expectations = Model.Adaptive Then
                expectedInflation = inflation
            Else
                expectedInflation = mGrowthMoneySupplyNew
            End If
            inflation = (expectedInflation + mA * mC * mGrowthMoneySupplyNew) / (1 + mA * mC)
            [structure].Inflation = inflation
            [structure].Y = mGrowthMoneySupplyNew - inflation
            [structure].Unemployment = mB - mA * [structure].Y
            mList.Add([structure])
            mMaxNationalIncomeAbs = Max(mMaxNationalIncomeAbs, Abs([structure].Y))

            ' Ends once growth settles from period 2 on, or when it is lost or past the bound.
            If (mList.Count >= 2 And Abs([structure].Y - previousY) < mPrecisionTerminate) Or Double.IsNaN([structure].Y) Or Abs([structure].Y) > FailureThreshhold Then
                again = False
            End If
            previousY = [structure].Y
        End While
    End Sub

    ''' <summary>
    ''' Keeps the inputs and a copy of the period list of the last run, which later runs leave
    ''' alone.
    ''' </summary>
    Public Sub Preserve()
        mPreservedValues.A = mA
        mPreservedValues.C = mC
        mPreservedValues.Unemployment = mB
        mPreservedValues.GrowthMoneySupply = mGrowthMoneySupply
        ' The pre-intervention inflation equals the old growth of money supply.
        mPreservedValues.Inflation = mGrowthMoneySupply
        mPreservedValues.GrowthMoneySupplyNew = mGrowthMoneySupplyNew
        mPreservedValues.MaxNationalIncome = mMaxNationalIncomeAbs
        mPreservedValues.List = CType(mList.Clone(), ArrayList)
    End Sub

    Public Sub New()
        mPreservedValues.List = New ArrayList
    End Sub
End Class
