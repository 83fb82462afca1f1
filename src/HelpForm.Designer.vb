<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents HelpRichTextBox As System.Windows.Forms.RichTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.HelpRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Location = New System.Drawing.Point(412, 292)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.TabIndex = 0
        Me.CloseButton.Text = "Close"
        '
        'HelpRichTextBox
        '
        Me.HelpRichTextBox.AcceptsTab = True
        Me.HelpRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelpRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HelpRichTextBox.Location = New System.Drawing.Point(6, 8)
        Me.HelpRichTextBox.Name = "HelpRichTextBox"
        Me.HelpRichTextBox.Size = New System.Drawing.Size(480, 280)
        Me.HelpRichTextBox.TabIndex = 1
        Me.HelpRichTextBox.Text = ""
        '
        'HelpForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(492, 319)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.HelpRichTextBox)
        Me.Name = "HelpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HelpForm"
        Me.ResumeLayout(False)

    End Sub

End Class
