<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itemsCollectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.studentListBox = New System.Windows.Forms.ListBox()
        Me.addButton = New System.Windows.Forms.Button()
        Me.GPATextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nameTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.studentDetailsButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'studentListBox
        '
        Me.studentListBox.FormattingEnabled = True
        Me.studentListBox.Location = New System.Drawing.Point(220, 18)
        Me.studentListBox.Name = "studentListBox"
        Me.studentListBox.Size = New System.Drawing.Size(129, 95)
        Me.studentListBox.TabIndex = 0
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(17, 100)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(88, 23)
        Me.addButton.TabIndex = 1
        Me.addButton.Text = "&Add"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'GPATextBox
        '
        Me.GPATextBox.Location = New System.Drawing.Point(70, 74)
        Me.GPATextBox.Name = "GPATextBox"
        Me.GPATextBox.Size = New System.Drawing.Size(100, 20)
        Me.GPATextBox.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "G&PA:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "&Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "&ID:"
        '
        'nameTextBox
        '
        Me.nameTextBox.Location = New System.Drawing.Point(70, 44)
        Me.nameTextBox.Name = "nameTextBox"
        Me.nameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.nameTextBox.TabIndex = 9
        '
        'IDTextBox
        '
        Me.IDTextBox.Location = New System.Drawing.Point(70, 18)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 7
        '
        'studentDetailsButton
        '
        Me.studentDetailsButton.Location = New System.Drawing.Point(111, 100)
        Me.studentDetailsButton.Name = "studentDetailsButton"
        Me.studentDetailsButton.Size = New System.Drawing.Size(88, 23)
        Me.studentDetailsButton.TabIndex = 12
        Me.studentDetailsButton.Text = "Student Details"
        Me.studentDetailsButton.UseVisualStyleBackColor = True
        '
        'itemsCollectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 133)
        Me.Controls.Add(Me.studentDetailsButton)
        Me.Controls.Add(Me.GPATextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.studentListBox)
        Me.Name = "itemsCollectionForm"
        Me.Text = "itemsCollectionForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents studentListBox As System.Windows.Forms.ListBox
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents GPATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents studentDetailsButton As System.Windows.Forms.Button

End Class
