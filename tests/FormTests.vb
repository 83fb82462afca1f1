Imports System.IO
Imports project

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window through its own buttons. A button only clicks on a shown form with its
''' tab selected; no test may reach a MsgBox, which is modal.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly mForm As New MainForm

    Public Sub New()
        mForm.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Disposes every open form, including any HelpForm a test opened, not just mForm. ToList takes
    ''' a copy first because disposing a form can change Application.OpenForms while the loop is
    ''' running.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' DoEvents lets the tab switch finish, so the page's buttons are shown before a test calls
    ''' PerformClick on them.
    ''' </summary>
    Private Sub SelectTab(ByVal page As TabPage)
        mForm.TabControl1.SelectedTab = page
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts the pixels of one colour that are on screen inside the picture box.
    ''' </summary>
    Private Function CountPixels(ByVal box As PictureBox, ByVal wanted As Color) As Integer
        Dim count As Integer = 0
        ' Pumping messages and then waiting 200 ms gives the picture box time to repaint. Without
        ' the wait the screen copy could catch the image from before the click.
        Application.DoEvents()
        Threading.Thread.Sleep(200)
        Using shot As New Bitmap(box.ClientSize.Width, box.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                ' The pixels are copied from the screen, not from the control. Anything drawn over
                ' the box on screen would therefore change the count.
                g.CopyFromScreen(box.PointToScreen(Point.Empty), Point.Empty, shot.Size)
            End Using
            For x As Integer = 0 To shot.Width - 1
                For y As Integer = 0 To shot.Height - 1
                    ' The whole ARGB value must match, so near shades and blended edge pixels are
                    ' not counted.
                    If shot.GetPixel(x, y).ToArgb() = wanted.ToArgb() Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    <Fact>
    Public Sub StartShowsTheFiveTabs()
        Assert.True(mForm.Visible)
        Assert.Equal(5, mForm.TabControl1.TabPages.Count)
    End Sub

    <Fact>
    Public Sub PriceAdjustmentRunShowsGraphAndResults()
        ' No input is edited here, so every expected value below comes from the tab's default
        ' inputs.
        SelectTab(mForm.TabPage3)
        mForm.KMRunButton.PerformClick()

        Assert.Equal("-2", mForm.KMInterestIMTextBox.Text)
        Assert.Equal("1.33333", mForm.KMIncomeIMTextBox.Text)
        Assert.Equal("100", mForm.KMScaledIncomeIMTextBox.Text)
        Assert.Equal("10", mForm.KMLRPriceTextBox.Text)
        Assert.Equal("28", mForm.KMPeriodsTextBox.Text)
        Assert.StartsWith(vbCrLf & "Period 1 Changes:" & vbCrLf & "Price Level 0", mForm.KMInfoRichTextBox.Text)
        ' The failure button stays hidden when a run ends normally.
        Assert.False(mForm.RAMSystemFailureButton.Visible)
        ' A bound of 100 pixels, rather than an exact count, allows for small differences in how
        ' the lines are drawn.
        Assert.True(CountPixels(mForm.KMPictureBox, Color.DarkGreen) > 100)
        Assert.True(CountPixels(mForm.KMPictureBox, Color.Blue) > 100)

        mForm.KMClearButton.PerformClick()
        Assert.Equal("", mForm.KMInfoRichTextBox.Text)
        ' Zero blue pixels shows that Clear also erases the blue line, not only the text.
        Assert.Equal(0, CountPixels(mForm.KMPictureBox, Color.Blue))
    End Sub

    <Fact>
    Public Sub PriceAdjustmentSuppressedTextStillDraws()
        SelectTab(mForm.TabPage3)
        ' Suppressing text blanks only the info box; the periods and the graph are still produced.
        mForm.KMSuppressTextCheckBox.Checked = True
        mForm.KMRunButton.PerformClick()

        Assert.Equal("", mForm.KMInfoRichTextBox.Text)
        Assert.Equal("28", mForm.KMPeriodsTextBox.Text)
        Assert.True(CountPixels(mForm.KMPictureBox, Color.Blue) > 100)
    End Sub

    <Fact>
    Public Sub PriceAdjustmentRejectsOrFailsBadInputs()
        SelectTab(mForm.TabPage3)
        mForm.KMMoneySupplyTextBox.Text = "ten"
        mForm.KMRunButton.PerformClick()
        Assert.Equal("Please enter a numeric value for the money supply", mForm.KMErrorLabel.Text)
        ' An empty periods box shows that the rejected input stopped the run before any result was
        ' written.
        Assert.Equal("", mForm.KMPeriodsTextBox.Text)

        mForm.KMMoneySupplyTextBox.Text = "10"
        mForm.KMSpeedTextBox.Text = "2"
        mForm.KMRunButton.PerformClick()
        Assert.Equal("The product of K and Speed must be less than 1", mForm.KMErrorLabel.Text)

        mForm.KMSpeedTextBox.Text = "1.9"
        ' With K at 1 and speed at 1.9 the validation passes and the error label is cleared, but
        ' the run then fails. KeynesianModelClass reaches SystemFailure with the same 1 and 1.9 in
        ' ReinitializeClearsTheLastRun.
        mForm.KMKUpDown.Value = 1
        mForm.KMRunButton.PerformClick()
        Assert.Equal("", mForm.KMErrorLabel.Text)
        Assert.Equal("System Failure", mForm.KMInfoRichTextBox.Text)
        Assert.True(mForm.RAMSystemFailureButton.Visible)
    End Sub

    <Fact>
    Public Sub ExpectationsAdaptiveRunShowsResultsAndClears()
        SelectTab(mForm.TabPage2)
        mForm.RAMRunButton.PerformClick()

        ' These are the same figures the model tests get from DefaultModel's parameters with an
        ' adaptive run.
        Assert.Equal("4.83333", mForm.RAMIMUnemploymentResultTextBox.Text)
        Assert.Equal("-1.66667", mForm.RAMIMIncomeGrowthResultTextBox.Text)
        Assert.Equal("2.66667", mForm.RAMIMInflationTextBox.Text)
        Assert.Equal("1.00488", mForm.RAMFinalInflationTextBox.Text)
        Assert.Equal("4.00244", mForm.RAMFinalUnemploymentTextBox.Text)
        ' The trailing vbCrLf makes the match fail on a longer number that starts with 32.
        Assert.Contains("Period 32" & vbCrLf, mForm.RAMInfoRichTextBox.Text)
        Assert.True(CountPixels(mForm.RAMPictureBox, Color.Blue) > 100)

        mForm.RAMClearButton.PerformClick()
        Assert.Equal("", mForm.RAMInfoRichTextBox.Text)
        Assert.Equal(0, CountPixels(mForm.RAMPictureBox, Color.Blue))
    End Sub

    <Fact>
    Public Sub ExpectationsRationalRunIsPreservedAndRestored()
        SelectTab(mForm.TabPage2)
        ' With rational expectations, inflation moves to the new growth of 1 at once, so
        ' unemployment stays at 4 and income growth at 0.
        mForm.RAMRationalRadioButton.Checked = True
        mForm.RAMRunButton.PerformClick()

        Assert.Equal("4", mForm.RAMIMUnemploymentResultTextBox.Text)
        Assert.Equal("0", mForm.RAMIMIncomeGrowthResultTextBox.Text)
        Assert.Equal("1", mForm.RAMFinalInflationTextBox.Text)
        Assert.Contains("Period 1" & vbCrLf & "Unemployment 4" & vbCrLf & "Inflation 1", mForm.RAMInfoRichTextBox.Text)
        ' Every Y is 0, so the bounds are equal and the flat line is drawn across the middle.
        Assert.True(CountPixels(mForm.RAMPictureBox, Color.Blue) > 100)

        ' Preserve shows its label on this tab. Restore, on the Preserved tab, writes the kept
        ' parameters and graph into that tab's own controls.
        mForm.RAMPreserveButton.PerformClick()
        Assert.True(mForm.RAMPreservedLabel.Visible)
        SelectTab(mForm.PreservedTabPage)
        mForm.RestoreRAMButton.PerformClick()
        Assert.Contains("Growth of Money Supply: 3" & vbCrLf & "Inflation: 3" & vbCrLf & "New Growth of Money Supply: 1", mForm.RAMPreservedRichTextBox.Text)
        Assert.True(CountPixels(mForm.RAMPreservedPictureBox, Color.Blue) > 100)

        SelectTab(mForm.TabPage2)
        mForm.RAMRunButton.PerformClick()
        ' A new run hides the preserved label again.
        Assert.False(mForm.RAMPreservedLabel.Visible)
    End Sub

    <Fact>
    Public Sub ExpectationsRejectsNonNumericParameters()
        SelectTab(mForm.TabPage2)
        ' A single empty parameter is enough to block the run, and the inflation result stays
        ' empty.
        mForm.RAMATextBox.Text = ""
        mForm.RAMRunButton.PerformClick()

        Assert.Equal("Parameters need to be numeric values", mForm.RAMErrorLabel.Text)
        Assert.Equal("", mForm.RAMIMInflationTextBox.Text)

        mForm.RAMATextBox.Text = "0.5"
        ' Putting back a valid A clears the error and gives the default adaptive result again.
        mForm.RAMRunButton.PerformClick()
        Assert.Equal("", mForm.RAMErrorLabel.Text)
        Assert.Equal("4.83333", mForm.RAMIMUnemploymentResultTextBox.Text)

        ' The terminate condition is checked on its own, with its own message.
        mForm.RAMPrecisionTerminateTextBox.Text = ""
        mForm.RAMRunButton.PerformClick()
        Assert.Equal("Terminate condition must be a numeric value", mForm.RAMErrorLabel.Text)
    End Sub

    <Fact>
    Public Sub HelpButtonsOpenTheirTopicAgainAfterClose()
        ' The topics and guides are built beside project.exe. Under dotnet test the program's
        ' folder, Application.StartupPath, is the test host's, so the two topics used here are put
        ' there for the test; a missing one would end in a MsgBox, which hangs.
        Dim programFolder As String = AppDomain.CurrentDomain.BaseDirectory
        ' Only files this test created are recorded, so the Finally block deletes those and leaves
        ' files that already existed.
        Dim copied As New List(Of String)
        For Each guide As String In {"PriceAdjustmentModel.pdf", "ExpectationsModel.pdf", "RAMParameters.rtf", "KMScale.rtf"}
            Assert.True(File.Exists(Path.Combine(programFolder, guide)), guide)
            Dim target As String = Path.Combine(Application.StartupPath, guide)
            ' Only the two .rtf topics are copied, since these two help buttons load only those;
            ' the .pdf guides are just checked to exist.
            If guide.EndsWith(".rtf") And Not File.Exists(target) Then
                File.Copy(Path.Combine(programFolder, guide), target)
                copied.Add(target)
            End If
        Next
        Try
            SelectTab(mForm.TabPage2)
            mForm.RAMHelpParametersButton.PerformClick()
            ' Single fails if no HelpForm is open or if more than one is.
            Dim help As HelpForm = Application.OpenForms.OfType(Of HelpForm)().Single()
            Assert.True(help.Visible)
            Assert.StartsWith("Parameters a and c", help.HelpRichTextBox.Text)

            help.CloseButton.PerformClick()
            ' CloseButton leaves the same HelpForm instance in place, which the next button shows
            ' again with a different topic.
            Assert.False(help.Visible)

            SelectTab(mForm.TabPage3)
            mForm.KMHelpScaleButton.PerformClick()
            Assert.True(help.Visible)
            Assert.StartsWith("Scale", help.HelpRichTextBox.Text)
        Finally
            ' The copies are deleted even when an assertion above fails.
            copied.ForEach(AddressOf File.Delete)
        End Try
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        mForm.ExitButton.PerformClick()
        ' Exit disposes the main form; Dispose later goes over whatever forms are still open.
        Assert.True(mForm.IsDisposed)
    End Sub
End Class
