<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class genericsPlayForm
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
        Me.swapButton = New System.Windows.Forms.Button()
        Me.item1TextBox = New System.Windows.Forms.TextBox()
        Me.item2TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.typeListBox = New System.Windows.Forms.ListBox()
        Me.swapGroupBox = New System.Windows.Forms.GroupBox()
        Me.genericCollectionGroupBox = New System.Windows.Forms.GroupBox()
        Me.clearListButton = New System.Windows.Forms.Button()
        Me.viewStatesButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.stateListBox = New System.Windows.Forms.ListBox()
        Me.addStateButton = New System.Windows.Forms.Button()
        Me.stateTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.swapGroupBox.SuspendLayout()
        Me.genericCollectionGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'swapButton
        '
        Me.swapButton.Location = New System.Drawing.Point(10, 80)
        Me.swapButton.Name = "swapButton"
        Me.swapButton.Size = New System.Drawing.Size(75, 23)
        Me.swapButton.TabIndex = 0
        Me.swapButton.Text = "Swap"
        Me.swapButton.UseVisualStyleBackColor = True
        '
        'item1TextBox
        '
        Me.item1TextBox.Location = New System.Drawing.Point(52, 28)
        Me.item1TextBox.Name = "item1TextBox"
        Me.item1TextBox.Size = New System.Drawing.Size(135, 20)
        Me.item1TextBox.TabIndex = 1
        '
        'item2TextBox
        '
        Me.item2TextBox.Location = New System.Drawing.Point(52, 54)
        Me.item2TextBox.Name = "item2TextBox"
        Me.item2TextBox.Size = New System.Drawing.Size(135, 20)
        Me.item2TextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Item 1:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Item 2:"
        '
        'typeListBox
        '
        Me.typeListBox.FormattingEnabled = True
        Me.typeListBox.Items.AddRange(New Object() {"Integer", "String", "Date"})
        Me.typeListBox.Location = New System.Drawing.Point(207, 31)
        Me.typeListBox.Name = "typeListBox"
        Me.typeListBox.Size = New System.Drawing.Size(120, 17)
        Me.typeListBox.TabIndex = 5
        '
        'swapGroupBox
        '
        Me.swapGroupBox.Controls.Add(Me.item1TextBox)
        Me.swapGroupBox.Controls.Add(Me.typeListBox)
        Me.swapGroupBox.Controls.Add(Me.swapButton)
        Me.swapGroupBox.Controls.Add(Me.Label2)
        Me.swapGroupBox.Controls.Add(Me.item2TextBox)
        Me.swapGroupBox.Controls.Add(Me.Label1)
        Me.swapGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.swapGroupBox.Name = "swapGroupBox"
        Me.swapGroupBox.Size = New System.Drawing.Size(424, 117)
        Me.swapGroupBox.TabIndex = 6
        Me.swapGroupBox.TabStop = False
        Me.swapGroupBox.Text = "Using generic class for swapping"
        '
        'genericCollectionGroupBox
        '
        Me.genericCollectionGroupBox.Controls.Add(Me.clearListButton)
        Me.genericCollectionGroupBox.Controls.Add(Me.viewStatesButton)
        Me.genericCollectionGroupBox.Controls.Add(Me.Label4)
        Me.genericCollectionGroupBox.Controls.Add(Me.stateListBox)
        Me.genericCollectionGroupBox.Controls.Add(Me.addStateButton)
        Me.genericCollectionGroupBox.Controls.Add(Me.stateTextBox)
        Me.genericCollectionGroupBox.Controls.Add(Me.Label3)
        Me.genericCollectionGroupBox.Location = New System.Drawing.Point(12, 149)
        Me.genericCollectionGroupBox.Name = "genericCollectionGroupBox"
        Me.genericCollectionGroupBox.Size = New System.Drawing.Size(424, 161)
        Me.genericCollectionGroupBox.TabIndex = 7
        Me.genericCollectionGroupBox.TabStop = False
        Me.genericCollectionGroupBox.Text = "Generic collection practice"
        '
        'clearListButton
        '
        Me.clearListButton.Location = New System.Drawing.Point(10, 112)
        Me.clearListButton.Name = "clearListButton"
        Me.clearListButton.Size = New System.Drawing.Size(98, 23)
        Me.clearListButton.TabIndex = 10
        Me.clearListButton.Text = "Clear List"
        Me.clearListButton.UseVisualStyleBackColor = True
        '
        'viewStatesButton
        '
        Me.viewStatesButton.Location = New System.Drawing.Point(10, 83)
        Me.viewStatesButton.Name = "viewStatesButton"
        Me.viewStatesButton.Size = New System.Drawing.Size(98, 23)
        Me.viewStatesButton.TabIndex = 9
        Me.viewStatesButton.Text = "View States"
        Me.viewStatesButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(204, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "State list:"
        '
        'stateListBox
        '
        Me.stateListBox.FormattingEnabled = True
        Me.stateListBox.Location = New System.Drawing.Point(256, 28)
        Me.stateListBox.Name = "stateListBox"
        Me.stateListBox.Size = New System.Drawing.Size(137, 121)
        Me.stateListBox.TabIndex = 7
        '
        'addStateButton
        '
        Me.addStateButton.Location = New System.Drawing.Point(10, 54)
        Me.addStateButton.Name = "addStateButton"
        Me.addStateButton.Size = New System.Drawing.Size(98, 23)
        Me.addStateButton.TabIndex = 6
        Me.addStateButton.Text = "Add State"
        Me.addStateButton.UseVisualStyleBackColor = True
        '
        'stateTextBox
        '
        Me.stateTextBox.Location = New System.Drawing.Point(52, 28)
        Me.stateTextBox.Name = "stateTextBox"
        Me.stateTextBox.Size = New System.Drawing.Size(135, 20)
        Me.stateTextBox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "State:"
        '
        'genericsPlayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 333)
        Me.Controls.Add(Me.genericCollectionGroupBox)
        Me.Controls.Add(Me.swapGroupBox)
        Me.Name = "genericsPlayForm"
        Me.Text = "genericsPlayForm"
        Me.swapGroupBox.ResumeLayout(False)
        Me.swapGroupBox.PerformLayout()
        Me.genericCollectionGroupBox.ResumeLayout(False)
        Me.genericCollectionGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents swapButton As System.Windows.Forms.Button
    Friend WithEvents item1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents item2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents typeListBox As System.Windows.Forms.ListBox
    Friend WithEvents swapGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents genericCollectionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents stateListBox As System.Windows.Forms.ListBox
    Friend WithEvents addStateButton As System.Windows.Forms.Button
    Friend WithEvents stateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents viewStatesButton As System.Windows.Forms.Button
    Friend WithEvents clearListButton As System.Windows.Forms.Button
End Class
