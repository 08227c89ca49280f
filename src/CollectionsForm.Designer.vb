<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class collectionsForm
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
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.nameTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.collectionListBox = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.outputListBox = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.viewCollectionButton = New System.Windows.Forms.Button()
        Me.addButton = New System.Windows.Forms.Button()
        Me.getItemButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GPATextBox = New System.Windows.Forms.TextBox()
        Me.storeStudentButton = New System.Windows.Forms.Button()
        Me.displayStudentButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.studentLabel = New System.Windows.Forms.Label()
        Me.itemsCollectionButton = New System.Windows.Forms.Button()
        Me.genericsPlayButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDTextBox
        '
        Me.IDTextBox.Location = New System.Drawing.Point(68, 12)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 1
        '
        'nameTextBox
        '
        Me.nameTextBox.Location = New System.Drawing.Point(68, 38)
        Me.nameTextBox.Name = "nameTextBox"
        Me.nameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.nameTextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&ID:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "&Name:"
        '
        'collectionListBox
        '
        Me.collectionListBox.FormattingEnabled = True
        Me.collectionListBox.Items.AddRange(New Object() {"Stack", "Queue", "Hash Table", "Sorted List"})
        Me.collectionListBox.Location = New System.Drawing.Point(67, 98)
        Me.collectionListBox.Name = "collectionListBox"
        Me.collectionListBox.Size = New System.Drawing.Size(100, 17)
        Me.collectionListBox.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "&Collection:"
        '
        'outputListBox
        '
        Me.outputListBox.FormattingEnabled = True
        Me.outputListBox.Location = New System.Drawing.Point(200, 38)
        Me.outputListBox.Name = "outputListBox"
        Me.outputListBox.Size = New System.Drawing.Size(120, 173)
        Me.outputListBox.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(197, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Output list:"
        '
        'viewCollectionButton
        '
        Me.viewCollectionButton.Location = New System.Drawing.Point(12, 159)
        Me.viewCollectionButton.Name = "viewCollectionButton"
        Me.viewCollectionButton.Size = New System.Drawing.Size(111, 23)
        Me.viewCollectionButton.TabIndex = 9
        Me.viewCollectionButton.Text = "&View Collection"
        Me.viewCollectionButton.UseVisualStyleBackColor = True
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(11, 130)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(112, 23)
        Me.addButton.TabIndex = 8
        Me.addButton.Text = "&Add to Collection"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'getItemButton
        '
        Me.getItemButton.Location = New System.Drawing.Point(12, 188)
        Me.getItemButton.Name = "getItemButton"
        Me.getItemButton.Size = New System.Drawing.Size(111, 23)
        Me.getItemButton.TabIndex = 10
        Me.getItemButton.Text = "&Get Item"
        Me.getItemButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "G&PA:"
        '
        'GPATextBox
        '
        Me.GPATextBox.Location = New System.Drawing.Point(68, 68)
        Me.GPATextBox.Name = "GPATextBox"
        Me.GPATextBox.Size = New System.Drawing.Size(100, 20)
        Me.GPATextBox.TabIndex = 5
        '
        'storeStudentButton
        '
        Me.storeStudentButton.Location = New System.Drawing.Point(17, 19)
        Me.storeStudentButton.Name = "storeStudentButton"
        Me.storeStudentButton.Size = New System.Drawing.Size(108, 23)
        Me.storeStudentButton.TabIndex = 11
        Me.storeStudentButton.Text = "S&tore Student"
        Me.storeStudentButton.UseVisualStyleBackColor = True
        '
        'displayStudentButton
        '
        Me.displayStudentButton.Location = New System.Drawing.Point(17, 48)
        Me.displayStudentButton.Name = "displayStudentButton"
        Me.displayStudentButton.Size = New System.Drawing.Size(108, 23)
        Me.displayStudentButton.TabIndex = 12
        Me.displayStudentButton.Text = "&Display Student"
        Me.displayStudentButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.studentLabel)
        Me.GroupBox1.Controls.Add(Me.storeStudentButton)
        Me.GroupBox1.Controls.Add(Me.displayStudentButton)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 238)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 84)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Student storage:"
        '
        'studentLabel
        '
        Me.studentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.studentLabel.Location = New System.Drawing.Point(131, 19)
        Me.studentLabel.Name = "studentLabel"
        Me.studentLabel.Size = New System.Drawing.Size(168, 23)
        Me.studentLabel.TabIndex = 16
        '
        'itemsCollectionButton
        '
        Me.itemsCollectionButton.Location = New System.Drawing.Point(11, 338)
        Me.itemsCollectionButton.Name = "itemsCollectionButton"
        Me.itemsCollectionButton.Size = New System.Drawing.Size(108, 23)
        Me.itemsCollectionButton.TabIndex = 16
        Me.itemsCollectionButton.Text = "Items Collection"
        Me.itemsCollectionButton.UseVisualStyleBackColor = True
        '
        'genericsPlayButton
        '
        Me.genericsPlayButton.Location = New System.Drawing.Point(11, 367)
        Me.genericsPlayButton.Name = "genericsPlayButton"
        Me.genericsPlayButton.Size = New System.Drawing.Size(108, 23)
        Me.genericsPlayButton.TabIndex = 17
        Me.genericsPlayButton.Text = "Generics Play"
        Me.genericsPlayButton.UseVisualStyleBackColor = True
        '
        'collectionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 411)
        Me.Controls.Add(Me.genericsPlayButton)
        Me.Controls.Add(Me.itemsCollectionButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GPATextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.getItemButton)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.viewCollectionButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.outputListBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.collectionListBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Name = "collectionsForm"
        Me.Text = "Collections Play and Pain"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents collectionListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents outputListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents viewCollectionButton As System.Windows.Forms.Button
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents getItemButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GPATextBox As System.Windows.Forms.TextBox
    Friend WithEvents storeStudentButton As System.Windows.Forms.Button
    Friend WithEvents displayStudentButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents studentLabel As System.Windows.Forms.Label
    Friend WithEvents itemsCollectionButton As System.Windows.Forms.Button
    Friend WithEvents genericsPlayButton As System.Windows.Forms.Button

End Class
