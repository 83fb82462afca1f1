Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Win Form Code: Event Handlers"
    ''' <summary>
    ''' Initialize binds each plotter to its picture box; Load runs before any button can be
    ''' clicked, so every display method later finds a ready plotter.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize()
    End Sub

    ''' <summary>
    ''' Nothing runs if KMInputsOK fails; the reason is left in KMErrorLabel.
    ''' </summary>
    Private Sub KMRunButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMRunButton.Click
        RunKeynesianModel()
    End Sub

    ''' <summary>
    ''' The plotter draws straight onto the picture box, so a Refresh repaint wipes the graph.
    ''' </summary>
    Private Sub KMClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMClearButton.Click
        'Erase the graph and the period summary
        KMPictureBox.Refresh()
        KMInfoRichTextBox.Clear()
        ' Only the Keynesian clear also resets its model; the RAM clear leaves mRAM untouched.
        mKM.Reinitialize()
    End Sub

    Private Sub RAMRunButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMRunButton.Click
        ' The label shows that the displayed run was preserved, so it is hidden as soon as a new
        ' run is asked for, even if validation then fails.
        RAMPreservedLabel.Visible = False
        RunRationalAdaptiveModel()
    End Sub

    ''' <summary>
    ''' mRAM keeps its period list, so Preserve after Clear still stores the last run.
    ''' </summary>
    Private Sub RAMClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMClearButton.Click
        'Erase the graph and the period summary
        RAMPictureBox.Refresh()
        RAMInfoRichTextBox.Clear()
    End Sub

    Private Sub RAMPreserveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMPreserveButton.Click
        ' Preserve copies the inputs and a clone of the current period list, so a later run does
        ' not alter what Restore shows; before any run the copy is an empty list.
        mRAM.Preserve()
        RAMPreservedLabel.Visible = True
    End Sub

    Private Sub RestoreRAMButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreRAMButton.Click
        ' Redraws only from the preserved copy; with nothing preserved, the list is empty and only
        ' the axes and the zero inputs appear.
        DisplayPreservedAdaptiveResults()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub
#End Region

#Region "Win Form Code: Help Buttons"
    ''' <summary>
    ''' PDFs open in an outside viewer through the shell, while the RTF buttons share one HelpForm,
    ''' whose text each click replaces.
    ''' </summary>
    Private Sub KMHelpPriceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMHelpPriceButton.Click
        LoadHelpPdf("PriceAdjustmentModel.pdf")
    End Sub

    Private Sub RAMMainHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMMainHelpButton.Click
        LoadHelpPdf("ExpectationsModel.pdf")
    End Sub

    Private Sub KMHelpChangesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMHelpChangesButton.Click
        ' LoadHelpRtf shows a message box instead of throwing when the file is missing.
        LoadHelpRtf("KMChanges.rtf")
    End Sub

    Private Sub KMHelpScaleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMHelpScaleButton.Click
        LoadHelpRtf("KMScale.rtf")
    End Sub

    Private Sub KMHelpImmediateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMHelpImmediateButton.Click
        LoadHelpRtf("KMImmediate.rtf")
    End Sub

    Private Sub KMHelpFinalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KMHelpFinalButton.Click
        LoadHelpRtf("KMFinal.rtf")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 opens the Keynesian long-run help.
        LoadHelpRtf("KMLongRun.rtf")
    End Sub

    Private Sub RAMSystemFailureButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMSystemFailureButton.Click
        ' RunKeynesianModel shows this button, despite the RAM prefix, when a Keynesian run ends
        ' in system failure.
        LoadHelpRtf("SystemFailure.rtf")
    End Sub

    Private Sub RAMHelpParametersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMHelpParametersButton.Click
        LoadHelpRtf("RAMParameters.rtf")
    End Sub

    Private Sub RAMHelpOptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMHelpOptionButton.Click
        LoadHelpRtf("RAMExpectations.rtf")
    End Sub

    Private Sub RAMInitialConditionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMInitialConditionsButton.Click
        LoadHelpRtf("RAMInitialConditions.rtf")
    End Sub

    Private Sub RAMInterventionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMInterventionButton.Click
        LoadHelpRtf("RAMIntervention.rtf")
    End Sub

    Private Sub RAMPreInterventionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMPreInterventionButton.Click
        LoadHelpRtf("RAMPreIntervention.rtf")
    End Sub

    Private Sub RAMImmediateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMImmediateButton.Click
        LoadHelpRtf("RAMImmediate.rtf")
    End Sub

    Private Sub RAMFinalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAMFinalButton.Click
        LoadHelpRtf("RAMFinal.rtf")
    End Sub
#End Region

End Class
