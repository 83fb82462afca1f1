Partial Public Class MainForm
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' A Const is fixed at compile time and copied into each place it is used. Changing it means
   ''' rebuilding; it cannot be set per run.
   ''' </summary>
   Private Const DecimalAccuracy As Integer = 5

#Region " Windows Form Designer generated code "

   ''' <summary>
   ''' Because these fields are declared WithEvents, Handles clauses can bind to them. Assigning a
   ''' different control to one of these fields moves its handlers to the new control, so replacing
   ''' a control at run time keeps its event wiring.
   ''' </summary>
   Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   ''' <summary>
   ''' Friend access lets any code in the same assembly read or replace this control, so renaming it
   ''' or changing its type can break code outside this class.
   ''' </summary>
   Friend WithEvents Button2 As System.Windows.Forms.Button
   ''' <summary>
   ''' A GroupBox is a container, and radio buttons placed directly in the same container form one
   ''' exclusive set: checking one unchecks the others in that container only, not those in other
   ''' group boxes.
   ''' </summary>
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
   ''' <summary>
   ''' A TabPage is shown only as a page of a TabControl, and the order of that control's TabPages
   ''' collection sets the order of the tabs, not the order of these declarations.
   ''' </summary>
   Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
   Friend WithEvents Button6 As System.Windows.Forms.Button
   Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
   Friend WithEvents Label26 As System.Windows.Forms.Label
   Friend WithEvents Label25 As System.Windows.Forms.Label
   Friend WithEvents Label27 As System.Windows.Forms.Label
   Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' SelectedIndex reads -1 when no tab is selected, so code that indexes pages by it must handle
   ''' that case.
   ''' </summary>
   Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
   ''' <summary>
   ''' A TextBox holds its value only as a String in Text, so any numeric use of this box must parse
   ''' it and must deal with text that does not parse.
   ''' </summary>
   Friend WithEvents KMLRInterestTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMLRInflationTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMLRIncomeTextBox As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Click is raised not only by the mouse but also by Enter or Space while the button has focus,
   ''' and by PerformClick in code.
   ''' </summary>
   Friend WithEvents Button19 As System.Windows.Forms.Button
   Friend WithEvents KMLRPriceTextBox As System.Windows.Forms.TextBox
   Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
   Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
   Friend WithEvents RAMPreservedLabel As System.Windows.Forms.Label
   Friend WithEvents Button3 As System.Windows.Forms.Button
   Friend WithEvents Label28 As System.Windows.Forms.Label
   Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
   Friend WithEvents Label29 As System.Windows.Forms.Label
   Friend WithEvents Label30 As System.Windows.Forms.Label
   Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
   Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
   Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
   Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
   Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
   Friend WithEvents RestoreRAMButton As System.Windows.Forms.Button
   Friend WithEvents ExitButton As System.Windows.Forms.Button
   ''' <summary>
   ''' Text returns the plain characters while Rtf returns the formatted markup; assigning Text
   ''' replaces the content with unformatted text.
   ''' </summary>
   Friend WithEvents RAMPreservedRichTextBox As System.Windows.Forms.RichTextBox
   Friend WithEvents RAMPreservedPictureBox As System.Windows.Forms.PictureBox
   Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
   ''' <summary>
   ''' Click handlers run on the UI thread, so long work done inside one freezes the whole form
   ''' until it returns.
   ''' </summary>
   Friend WithEvents CMRunButton As System.Windows.Forms.Button
   Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
   Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
   Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
   Friend WithEvents Label24 As System.Windows.Forms.Label
   Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
   Friend WithEvents Label23 As System.Windows.Forms.Label
   Friend WithEvents KMRunButton As System.Windows.Forms.Button
   ''' <summary>
   ''' Value is a Decimal kept between Minimum and Maximum; assigning a Value outside that range
   ''' from code throws ArgumentOutOfRangeException.
   ''' </summary>
   Friend WithEvents KMTerminateUpDown As System.Windows.Forms.NumericUpDown
   Friend WithEvents KMSpeedTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMATextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMCoefficientsHelpButton As System.Windows.Forms.Button
   ''' <summary>
   ''' A set of radio buttons can have none checked until the user or code checks one, so code that
   ''' reads Checked across a group must handle the case where every button reads False.
   ''' </summary>
   Friend WithEvents KMScale1000RadioButton As System.Windows.Forms.RadioButton
   Friend WithEvents Button5 As System.Windows.Forms.Button
   ''' <summary>
   ''' CheckedChanged fires on the button being unchecked as well as on the one being checked, so
   ''' one click that moves the choice from one button to another raises the event twice, once on
   ''' each button.
   ''' </summary>
   Friend WithEvents KMScale100RadioButton As System.Windows.Forms.RadioButton
   Friend WithEvents KMVolatilityIMTextBox As System.Windows.Forms.TextBox
   Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
   Friend WithEvents KMScaledIncomeIMTextBox As System.Windows.Forms.TextBox
   Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
   Friend WithEvents KMIncomeIMTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMInflationIMTextBox As System.Windows.Forms.TextBox
   Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
   Friend WithEvents KMInterestIMTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMScaledIncomeFinalTextBox As System.Windows.Forms.TextBox
   Friend WithEvents Button7 As System.Windows.Forms.Button
   Friend WithEvents KMIncomeFinalTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMInflationFinalTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMInterestFinalTextBox As System.Windows.Forms.TextBox
   Friend WithEvents KMVolatilityFinalTextBox As System.Windows.Forms.TextBox
   Friend WithEvents Label22 As System.Windows.Forms.Label
   ''' <summary>
   ''' Setting Enabled to False on a GroupBox disables every control inside it, and setting Visible
   ''' to False hides them all, without changing the children's own settings.
   ''' </summary>
   Friend WithEvents KMInfoGroupBox As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
   Friend WithEvents Label44 As System.Windows.Forms.Label
   Friend WithEvents Label45 As System.Windows.Forms.Label
   Friend WithEvents Label46 As System.Windows.Forms.Label
   Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
   Friend WithEvents Label47 As System.Windows.Forms.Label
   Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
   Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
   Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
   Friend WithEvents Label43 As System.Windows.Forms.Label
   Friend WithEvents Label21 As System.Windows.Forms.Label
   Friend WithEvents Label42 As System.Windows.Forms.Label
   Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
   Friend WithEvents Label41 As System.Windows.Forms.Label
   Friend WithEvents Label40 As System.Windows.Forms.Label
   Friend WithEvents Label39 As System.Windows.Forms.Label
   Friend WithEvents Label38 As System.Windows.Forms.Label
   Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
   Friend WithEvents Label20 As System.Windows.Forms.Label
   Friend WithEvents Button4 As System.Windows.Forms.Button
   ''' <summary>
   ''' A Label cannot take focus; when UseMnemonic is on, an ampersand in its Text makes a key that
   ''' moves focus to the next control in tab order.
   ''' </summary>
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents Button18 As System.Windows.Forms.Button
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
   Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
   Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents Label19 As System.Windows.Forms.Label
   Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
   Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
   Friend WithEvents Label17 As System.Windows.Forms.Label
   Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
   ''' <summary>
   ''' A GroupBox is not selectable itself, so the Tab key passes into its first focusable child by
   ''' TabIndex.
   ''' </summary>
   Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Friend WithEvents Label12 As System.Windows.Forms.Label
   Friend WithEvents Label13 As System.Windows.Forms.Label
   Friend WithEvents Label18 As System.Windows.Forms.Label
   Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
   Friend WithEvents Label14 As System.Windows.Forms.Label
   Friend WithEvents Label15 As System.Windows.Forms.Label
   ''' <summary>
   ''' The order of these declarations has no effect on layout: z-order follows each container's
   ''' Controls collection and tab order follows TabIndex.
   ''' </summary>
   Friend WithEvents Label16 As System.Windows.Forms.Label

   ''' <summary>
   ''' The designer keeps non-control components in this container so they can be disposed along
   ''' with the form.
   ''' </summary>
   Private components As System.ComponentModel.IContainer

#End Region

   ''' <summary>
   ''' Windows Forms needs a single-threaded apartment on the UI thread. Clipboard, drag and drop
   ''' and the common dialogs are COM-based and fail without it, so this attribute must stay on the
   ''' entry point.
   ''' </summary>
   <System.STAThread()> _
   Public Shared Sub Main()
      ' Application.Run starts the message loop on this thread and blocks until the form closes.
      ' Main then returns and the process ends. Any setup that must happen before the form appears
      ' has to come before this call.
      Application.Run(New MainForm())
   End Sub

End Class
