<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.wordListBox = New System.Windows.Forms.ListBox
        Me.descriptionTextBox = New System.Windows.Forms.TextBox
        Me.addButton = New System.Windows.Forms.Button
        Me.openButton = New System.Windows.Forms.Button
        Me.saveButton = New System.Windows.Forms.Button
        Me.openFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'wordListBox
        '
        Me.wordListBox.Location = New System.Drawing.Point(12, 12)
        Me.wordListBox.Name = "wordListBox"
        Me.wordListBox.Size = New System.Drawing.Size(150, 251)
        Me.wordListBox.TabIndex = 0
        '
        'descriptionTextBox
        '
        Me.descriptionTextBox.Location = New System.Drawing.Point(174, 12)
        Me.descriptionTextBox.Multiline = True
        Me.descriptionTextBox.Name = "descriptionTextBox"
        Me.descriptionTextBox.ReadOnly = True
        Me.descriptionTextBox.Size = New System.Drawing.Size(250, 251)
        Me.descriptionTextBox.TabIndex = 1
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(12, 276)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(75, 23)
        Me.addButton.TabIndex = 2
        Me.addButton.Text = "Add..."
        '
        'openButton
        '
        Me.openButton.Location = New System.Drawing.Point(268, 276)
        Me.openButton.Name = "openButton"
        Me.openButton.Size = New System.Drawing.Size(75, 23)
        Me.openButton.TabIndex = 3
        Me.openButton.Text = "Open..."
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(349, 276)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(75, 23)
        Me.saveButton.TabIndex = 4
        Me.saveButton.Text = "Save..."
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 311)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.openButton)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.descriptionTextBox)
        Me.Controls.Add(Me.wordListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "SimpleDB"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wordListBox As System.Windows.Forms.ListBox
    Friend WithEvents descriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents openButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
End Class
