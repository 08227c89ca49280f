''' <summary>
''' Builds StudentClass objects from three text boxes, stores them directly in studentListBox, and
''' shows the selected one's details on request. The add handler clears the inputs only after
''' parsing and adding succeed. The details handler casts the selected item back to StudentClass, so
''' the list items hold all the data. myStudent is overwritten by both handlers.
''' </summary>
Public Class itemsCollectionForm
    Dim myStudent As StudentClass

    Private Sub itemsCollectionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


    Private Sub studentListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentListBox.SelectedIndexChanged

    End Sub

    Private Sub addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addButton.Click
        Try
            'create a new student object
            myStudent = New StudentClass(IDTextBox.Text, nameTextBox.Text, Decimal.Parse(GPATextBox.Text))
            studentListBox.Items.Add(myStudent)
            ' clear the form
            IDTextBox.Clear()
            IDTextBox.Focus()
            nameTextBox.Clear()
            GPATextBox.Clear()
        Catch ex As Exception
            ' Decimal.Parse throws on an empty or non-numeric GPA; the form keeps what was typed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub studentDetailsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentDetailsButton.Click
        ' SelectedIndex is -1 when nothing is selected, which includes an empty list.
        If studentListBox.SelectedIndex <> -1 Then
            myStudent = CType(studentListBox.SelectedItem, StudentClass)
            MessageBox.Show(myStudent.ID & " " & myStudent.Name & " " & myStudent.GPA.ToString, "Student Details")
        Else
            MessageBox.Show("You must select a student from the list to display details about that student.", "No Student Selected")

        End If
    End Sub
End Class
