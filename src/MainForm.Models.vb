Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Global Variable Declarations"
    'All classes have been constructed with New() to allow the 
    'designer to define default values
    Private mHelpForm As HelpForm = New HelpForm
    ''' <summary>
    ''' Each plotter below is tied to a single picture box in Initialize.
    ''' </summary>
    Private mKM As KeynesianModelClass = New KeynesianModelClass
    Private mRAM As RationalAdaptiveModelClass = New RationalAdaptiveModelClass
    Private mRAMPlotter As PlotterClass = New PlotterClass
    Private mRAMPreservedPlotter As PlotterClass = New PlotterClass
    Private mKMPlotter As PlotterClass = New PlotterClass
#End Region

#Region "Win Form Code: Constructor and Dispose"
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region "Win Form Code: Initialize"
    ''' <summary>
    ''' The display methods draw through these plotters, so this must run before any results are
    ''' shown.
    ''' </summary>
    Private Sub Initialize()
        'This procedure initializes used variables

        'Initialize the RAM Plotter object
        mRAMPlotter.PictureBoxPointer = Me.RAMPictureBox
        mRAMPlotter.Initialize()

        'Initialize the RAM Preserved Plotter object
        mRAMPreservedPlotter.PictureBoxPointer = Me.RAMPreservedPictureBox
        mRAMPreservedPlotter.Initialize()

        'Initialize the KM Plotter object
        mKMPlotter.PictureBoxPointer = Me.KMPictureBox
        mKMPlotter.Initialize()
    End Sub
#End Region

#Region "Win Form Code: Keynesian Model Functions"
    ''' <summary>
    ''' Returns False and sets KMErrorLabel when any required input is not numeric or the a and
    ''' Speed product is too large.
    ''' </summary>
    Private Function KMInputsOK() As Boolean
        'This function validitates inputs into the Keynesian Model
        Dim Ok As Boolean
        Dim A, Speed As Double

        Ok = True

        'Clear the error label
        KMErrorLabel.Text = ""

        'Text validity
        If IsNumeric(KMATextBox.Text) And IsNumeric(KMSpeedTextBox.Text) Then
            'Check that A*Speed < 1
            A = CDbl(KMATextBox.Text)
            Speed = CDbl(KMSpeedTextBox.Text)
            ' The value in KMATextBox times Speed must not exceed 0.999, so 0.5 and 1.9 give 0.95
            ' and pass, while 0.5 and 2 give 1.0 and fail.
            If A * Speed > 0.999 Then
                KMErrorLabel.Text = "The product of K and Speed must be less than 1"
                Ok = False
            End If
        Else
            KMErrorLabel.Text = "Please enter numeric values for K and Speed"
            Ok = False
        End If

        ' This check runs even after the a and Speed check fails, so its message replaces the
        ' earlier one and only the last failure is shown.
        If Not IsNumeric(KMMoneySupplyTextBox.Text) Then
            KMErrorLabel.Text = "Please enter a numeric value for the money supply"
            Ok = False
        End If

        KMInputsOK = Ok
    End Function

    Private Sub LoadKeynesianValues()
        'This function loads entered values into the model

        'Load KM Values
        mKM.A = CDec(KMATextBox.Text)
        ' KMInputsOK does not check KMKUpDown or KMTerminateUpDown; their text comes straight from
        ' the up-down controls.
        mKM.K = CDec(KMKUpDown.Text)
        mKM.MoneySupply = CDec(KMMoneySupplyTextBox.Text)
        mKM.PriceRateChange = CDec(KMSpeedTextBox.Text)

        If KMScale100RadioButton.Checked Then
            mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod) = 100
        ElseIf KMScale1000RadioButton.Checked Then
            mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod) = 1000
        Else
            ' Scale 10 is used whenever neither the 100 nor the 1000 option is checked.
            mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod) = 10
        End If
        ' The up-down value is turned into its distance from 100, so entering 95 stores 5.
        mKM.NationalIncomeScaleTerminate = 100 - CDbl(KMTerminateUpDown.Text)
    End Sub

    Private Sub RunKeynesianModel()
        'Build in validation

        If KMInputsOK() Then
            ' The failure button is hidden before each run, so it appears only when the current
            ' run fails.
            RAMSystemFailureButton.Visible = False

            'Load entered data
            LoadKeynesianValues()

            mKM.RunModel()
            If mKM.SystemFailure Then
                KMInfoRichTextBox.Text = "System Failure"
                RAMSystemFailureButton.Visible = True
            Else
                DisplayKeynesianResults()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The summary boxes are cleared first, so they stay empty if the loop is interrupted.
    ''' </summary>
    Private Sub DisplayKeynesianResults()
        'This procedure displays consumer persistence analysis results of the KM model

        'Clear the labels
        KMInterestIMTextBox.Text = ""
        KMInflationIMTextBox.Text = ""
        KMIncomeIMTextBox.Text = ""
        KMScaledIncomeIMTextBox.Text = ""
        KMInterestFinalTextBox.Text = ""
        KMInflationFinalTextBox.Text = ""
        KMIncomeFinalTextBox.Text = ""
        KMScaledIncomeFinalTextBox.Text = ""
        KMLRInterestTextBox.Text = ""
        KMLRInflationTextBox.Text = ""
        KMLRIncomeTextBox.Text = ""
        KMLRPriceTextBox.Text = ""
        KMPeriodsTextBox.Text = mKM.PeriodCount

        With mKMPlotter
            'Set plotter scaling
            .XLowerBound = 0
            ' The Y range is symmetric about zero at plus and minus the base scaled income, so a
            ' base of 100 gives -100 to 100.
            .YLowerBound = CDbl(-1 * mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod))
            ' Two extra periods leave a margin to the right of the last point.
            .XUpperBound = mKM.PeriodCount + 2
            .YUpperBound = CDbl(mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod))

            'Draw the axis
            .PlotAxis(Drawing.Color.DarkGreen)
        End With

        'Clear the info text box
        KMInfoRichTextBox.Clear()

        'Display the results
        Dim Period As Long
        Dim prevPeriodData As KeynesianModelClass.PeriodStructure
        Dim currPeriodData As KeynesianModelClass.PeriodStructure
        Dim DisplayString As String
        ' With PeriodCount of 1 or less the loop does not run, so nothing is plotted or listed.
        For Period = 1 To mKM.PeriodCount - 1
            ' The text block headed "Period n" shows the values of PeriodData(n - 1), while the
            ' plotted segment joins n - 1 to n.
            prevPeriodData = mKM.PeriodData(Period - 1)
            currPeriodData = mKM.PeriodData(Period)

            'Plot the price response for each period
            mKMPlotter.PlotLine(Period - 1, CDbl(prevPeriodData.NationalIncomeScaled), Period, CDbl(currPeriodData.NationalIncomeScaled))

            'Create and display the information string
            DisplayString = "Scaled National Income " & Math.Round(prevPeriodData.NationalIncomeScaled, DecimalAccuracy) & vbCrLf
            ' Each line is put in front of the earlier ones, so the block reads Period, Price
            ' Level, Inflation, Interest Rate, National Income, then Scaled National Income.
            DisplayString = "National Income " & Math.Round(prevPeriodData.NationalIncome, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = "Interest Rate " & Math.Round(prevPeriodData.InterestRate, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = "Inflation " & Math.Round(prevPeriodData.Inflation, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = "Price Level " & Math.Round(prevPeriodData.PriceLevel, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = vbCrLf & "Period " & Period & " Changes:" & vbCrLf & DisplayString
            ' Suppressing text skips only the listing; the plot is still drawn for every period.
            If KMSuppressTextCheckBox.Checked = False Then
                KMInfoRichTextBox.AppendText(DisplayString)
            End If
            'Allow periodic windows updates
            Application.DoEvents()
        Next

        'Display the information summary table
        KMInterestIMTextBox.Text = Math.Round(mKM.InterestRate(KeynesianModelClass.TimeFrame.BasePeriod), DecimalAccuracy)
        KMInflationIMTextBox.Text = Math.Round(mKM.Inflation(KeynesianModelClass.TimeFrame.BasePeriod), DecimalAccuracy)
        KMIncomeIMTextBox.Text = Math.Round(mKM.NationalIncome(KeynesianModelClass.TimeFrame.BasePeriod), DecimalAccuracy)
        KMScaledIncomeIMTextBox.Text = Math.Round(mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.BasePeriod), DecimalAccuracy)
        KMInterestFinalTextBox.Text = Math.Round(mKM.InterestRate(KeynesianModelClass.TimeFrame.ShortRun), DecimalAccuracy)
        KMInflationFinalTextBox.Text = Math.Round(mKM.Inflation(KeynesianModelClass.TimeFrame.ShortRun), DecimalAccuracy)
        KMIncomeFinalTextBox.Text = Math.Round(mKM.NationalIncome(KeynesianModelClass.TimeFrame.ShortRun), DecimalAccuracy)
        KMScaledIncomeFinalTextBox.Text = Math.Round(mKM.NationalIncomeScaled(KeynesianModelClass.TimeFrame.ShortRun), DecimalAccuracy)

        ' The long-run interest, inflation and income are always shown as 0, and the long-run
        ' price is shown as the money supply.
        KMLRInterestTextBox.Text = 0
        KMLRInflationTextBox.Text = 0
        KMLRIncomeTextBox.Text = 0
        KMLRPriceTextBox.Text = mKM.MoneySupply
        KMPeriodsTextBox.Text = mKM.PeriodCount
    End Sub
#End Region

#Region "Win Form Code: Rational Adaptive Model Functions"
    Private Function RAMInputsOK() As Boolean
        Dim Ok As Boolean
        Ok = True

        'Clear the error label
        RAMErrorLabel.Text = ""

        'Validate inputs
        If IsNumeric(RAMATextBox.Text) And IsNumeric(RAMCTextBox.Text) Then
            If IsNumeric(RAMGrowthMoneySupplyTextBox.Text) And IsNumeric(RAMUnemploymentTextBox.Text) Then
                If IsNumeric(RAMGrowthMoneySupplyNewTextBox.Text) Then
                    Ok = True
                Else
                    Ok = False
                    RAMErrorLabel.Text = "Growth of money supply must be numeric values"
                End If
            Else
                Ok = False
                RAMErrorLabel.Text = "InitialConditions must be numeric values"
            End If
        Else
            Ok = False
            RAMErrorLabel.Text = "Parameters need to be numeric values"
        End If

        If Ok And Not IsNumeric(RAMPrecisionTerminateTextBox.Text) Then
            Ok = False
            RAMErrorLabel.Text = "Terminate condition must be a numeric value"
        End If

        RAMInputsOK = Ok
    End Function

    Private Sub LoadRationalAdaptiveValues()
        'Load selected options
        mRAM.A = CDbl(RAMATextBox.Text)
        ' B is taken from the unemployment box.
        mRAM.B = CDbl(RAMUnemploymentTextBox.Text)
        mRAM.C = CDbl(RAMCTextBox.Text)
        mRAM.GrowthMoneySupply = CDbl(RAMGrowthMoneySupplyTextBox.Text)
        mRAM.GrowthMoneySupplyNew = CDbl(RAMGrowthMoneySupplyNewTextBox.Text)

        'Y not modified to output between levels 0 to 1000. Thus, terminating 
        'when the nominal income increase between successive periods falls
        'below 1 *should* provide sufficient precision.
        mRAM.PrecisionTerminate = CDbl(RAMPrecisionTerminateTextBox.Text)
    End Sub

    Private Sub RunRationalAdaptiveModel()
        'Build in validation

        If RAMInputsOK() Then
            'Load seleted option data
            LoadRationalAdaptiveValues()

            If RAMAdaptiveRadioButton.Checked Then
                mRAM.RunModel(RationalAdaptiveModelClass.Model.Adaptive)
                DisplayAdaptiveResults()
            ElseIf RAMRationalRadioButton.Checked Then
                mRAM.RunModel(RationalAdaptiveModelClass.Model.Rational)
                DisplayAdaptiveResults()
            End If
        End If
    End Sub

    Private Sub DisplayAdaptiveResults()
        'This procedure displays the results of the adaptive model
        Dim Period As Long
        Dim prevPeriodData As RationalAdaptiveModelClass.PeriodStructure
        Dim currPeriodData As RationalAdaptiveModelClass.PeriodStructure
        Dim DisplayString As String

        'Set bounds for plotter
        With mRAMPlotter
            'Set plotter scaling
            .XLowerBound = 0
            ' The Y range is symmetric at plus and minus the largest absolute national income.
            .YLowerBound = -mRAM.MaxNationalIncomeAbs
            .XUpperBound = mRAM.PeriodCount + 2
            .YUpperBound = mRAM.MaxNationalIncomeAbs

            'Draw the axis
            .PlotAxis(Drawing.Color.DarkGreen)
        End With

        'Clear the info text box
        RAMInfoRichTextBox.Clear()

        'Display inflation and growth immediate
        RAMIMUnemploymentResultTextBox.Text = Math.Round(mRAM.PeriodData(0).Unemployment, DecimalAccuracy)
        RAMIMIncomeGrowthResultTextBox.Text = Math.Round(mRAM.PeriodData(0).Y, DecimalAccuracy)
        RAMIMInflationTextBox.Text = Math.Round(mRAM.PeriodData(0).Inflation, DecimalAccuracy)

        'Display the results
        For Period = 1 To mRAM.PeriodCount - 1
            prevPeriodData = mRAM.PeriodData(Period - 1)
            currPeriodData = mRAM.PeriodData(Period)

            'Plot the price response for each period
            mRAMPlotter.PlotLine(Period - 1, prevPeriodData.Y, Period, currPeriodData.Y)

            'Create and display the information string
            DisplayString = "Growth of National Income " & Math.Round(mRAM.PeriodData(Period).Y, DecimalAccuracy) & vbCrLf
            DisplayString = "Inflation " & Math.Round(mRAM.PeriodData(Period).Inflation, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = "Unemployment " & Math.Round(mRAM.PeriodData(Period).Unemployment, DecimalAccuracy) & vbCrLf & DisplayString
            DisplayString = vbCrLf & "Period " & Period & vbCrLf & DisplayString
            RAMInfoRichTextBox.AppendText(DisplayString)

            ' These boxes are overwritten on every pass, so they end up holding period PeriodCount
            ' - 1. With one period or fewer they keep their earlier text.
            RAMFinalIncomeGrowthTextBox.Text = Math.Round(mRAM.PeriodData(Period).Y, DecimalAccuracy)
            RAMFinalInflationTextBox.Text = Math.Round(mRAM.PeriodData(Period).Inflation, DecimalAccuracy)
            RAMFinalUnemploymentTextBox.Text = Math.Round(mRAM.PeriodData(Period).Unemployment, DecimalAccuracy)

            'Allow periodic windows updates
            Application.DoEvents()
        Next

    End Sub

    Private Sub DisplayPreservedAdaptiveResults()
        'This procedure displays the preserved results of the adaptive model
        Dim Period As Long
        Dim prevPeriodData As RationalAdaptiveModelClass.PeriodStructure
        Dim currPeriodData As RationalAdaptiveModelClass.PeriodStructure
        Dim DisplayString As String

        'Clear the preserved text box
        RAMPreservedRichTextBox.Clear()
        RAMPreservedPictureBox.Refresh()

        'Set bounds for plotter
        With mRAMPreservedPlotter
            'Set plotter scaling
            .XLowerBound = 0
            ' Abs keeps the range symmetric even when the stored maximum is negative.
            .YLowerBound = -1 * System.Math.Abs(mRAM.PreservedValues.MaxNationalIncome)
            .XUpperBound = mRAM.PreservedValues.List.Count + 2
            .YUpperBound = System.Math.Abs(mRAM.PreservedValues.MaxNationalIncome)

            'Draw the axis
            .PlotAxis(Drawing.Color.DarkGreen)
        End With

        'Display the preserved values in the text box
        With mRAM.PreservedValues
            DisplayString = "Input Variables:" & vbCrLf & vbCrLf
            DisplayString = DisplayString & "A: " & .A & vbCrLf
            DisplayString = DisplayString & "C: " & .C & vbCrLf
            DisplayString = DisplayString & "Unemployment: " & .Unemployment & vbCrLf
            DisplayString = DisplayString & "Growth of Money Supply: " & .GrowthMoneySupply & vbCrLf
            DisplayString = DisplayString & "Inflation: " & .Inflation & vbCrLf
            DisplayString = DisplayString & "New Growth of Money Supply: " & .GrowthMoneySupplyNew

            'Display the preserved values
            RAMPreservedRichTextBox.AppendText(DisplayString)
        End With

        'Plot the preserved values
        For Period = 1 To mRAM.PreservedValues.List.Count - 1
            ' Every list item must be a PeriodStructure, or CType throws InvalidCastException.
            prevPeriodData = CType(mRAM.PreservedValues.List(CInt(Period - 1)), RationalAdaptiveModelClass.PeriodStructure)
            currPeriodData = CType(mRAM.PreservedValues.List(CInt(Period)), RationalAdaptiveModelClass.PeriodStructure)
            mRAMPreservedPlotter.PlotLine(Period - 1, prevPeriodData.Y, Period, currPeriodData.Y)

            'Allow periodic windows updates
            Application.DoEvents()
        Next
    End Sub
#End Region

#Region "Win Form Code: Utility Functions"
    Private Sub LoadHelpRtf(ByVal filename As String)
        'This procedure attempts to load a specified help file
        Try
            'Load the rtf file
            mHelpForm.HelpRichTextBox.LoadFile(Application.StartupPath & "\" & filename)

            'Show the help form
            mHelpForm.Show()
        Catch ex As Exception
            ' Any failure ends here with a message, whether the file is missing or unreadable, and
            ' nothing propagates.
            MsgBox("Error loading help files.  Please ensure that .rtf files are in the applications' path")
            Exit Sub
        End Try
    End Sub

    Private Sub LoadHelpPdf(ByVal filename As String)
        'This procedure attempts to load a specified help file
        Try
            ' The file opens in whatever program Windows has associated with .pdf, and fails if
            ' there is none.
            Process.Start(Application.StartupPath & "\" & filename)
        Catch ex As Exception
            MsgBox("Error loading help files.  Please ensure that .pdf files are in the applications' path")
            Exit Sub
        End Try
    End Sub
#End Region

End Class
