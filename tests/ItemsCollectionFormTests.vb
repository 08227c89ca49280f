''' <summary>
''' Tests drive an itemsCollectionForm: adding a student lists the name and empties the input boxes,
''' while the details button reports the selected student in a dialog.
''' </summary>
Public Class ItemsCollectionFormTests
    Implements IDisposable

    Private ReadOnly form As New itemsCollectionForm

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AddListsStudentByNameAndDetailsShowsIt()
        form.IDTextBox.Text = "7"
        form.nameTextBox.Text = "Ann"
        form.GPATextBox.Text = "3.5"
        ' PerformClick is called directly because no dialog is expected. A dialog here would block
        ' the test, since Click is not used to close it.
        form.addButton.PerformClick()
        Assert.Equal({"Ann"}, form.studentListBox.Items.Cast(Of Object)().Select(Function(student) student.ToString()))
        Assert.Equal({"", "", ""}, {form.IDTextBox.Text, form.nameTextBox.Text, form.GPATextBox.Text})
        form.studentListBox.SelectedIndex = 0
        Assert.Equal({"Student Details: 7 Ann 3.5"}, Click(form.studentDetailsButton))
    End Sub

    <Fact>
    Public Sub GpaThatIsNotANumberAndDetailsWithNothingSelectedAreRefused()
        form.nameTextBox.Text = "Ann"
        form.GPATextBox.Text = "good"
        Assert.Single(Click(form.addButton))
        Assert.Empty(form.studentListBox.Items)
        ' After the refusal the GPA box keeps its text, so the user can correct it.
        Assert.Equal("good", form.GPATextBox.Text)
        Assert.Equal({"No Student Selected: You must select a student from the list to display details about that student."}, Click(form.studentDetailsButton))
    End Sub

End Class
