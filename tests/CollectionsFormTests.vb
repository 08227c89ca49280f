''' <summary>
''' Tests drive a collectionsForm only through its controls: each test gets a freshly shown form,
''' fills text boxes and list selections, presses a button through Click and checks the returned
''' dialog texts and the output controls. Add, View, Store and Display each set inputs and press one
''' button, so an empty result means no dialog appeared and a single item means exactly one did. The
''' tests' expectations fix collection index 0 as a stack, 1 as a queue, 2 as a hash table keyed by
''' ID, and 3 as a sorted list.
''' </summary>
Public Class CollectionsFormTests
    Implements IDisposable

    Private ReadOnly form As New collectionsForm

    Public Sub New()
        ' Showing the form raises Load, which creates the collections.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' The id defaults to empty because only the hash table case uses it.
    ''' </summary>
    Private Function Add(ByVal collection As Integer, ByVal name As String, Optional ByVal id As String = "") As List(Of String)
        form.collectionListBox.SelectedIndex = collection
        form.nameTextBox.Text = name
        form.IDTextBox.Text = id
        Return Click(form.addButton)
    End Function

    Private Function View(ByVal collection As Integer) As String()
        form.collectionListBox.SelectedIndex = collection
        Assert.Empty(Click(form.viewCollectionButton))
        ' View first asserts that no dialog opened, then returns the output list box entries as
        ' text.
        Return form.outputListBox.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    Private Function Store(ByVal id As String, ByVal name As String, ByVal gpa As String) As List(Of String)
        form.IDTextBox.Text = id
        form.nameTextBox.Text = name
        form.GPATextBox.Text = gpa
        Return Click(form.storeStudentButton)
    End Function

    Private Function Display(ByVal id As String) As List(Of String)
        form.IDTextBox.Text = id
        Return Click(form.displayStudentButton)
    End Function

    <Fact>
    Public Sub StackViewsLastFirstAndEmpties()
        For Each name In {"Ann", "Bob", "Cy"}
            Assert.Empty(Add(0, name))
        Next
        Assert.Equal({"Cy", "Bob", "Ann"}, View(0))
        ' The second view comes back empty, so viewing removes the items it lists.
        Assert.Empty(View(0))
    End Sub

    <Fact>
    Public Sub QueueViewsFirstFirstAndEmpties()
        For Each name In {"Ann", "Bob", "Cy"}
            Assert.Empty(Add(1, name))
        Next
        Assert.Equal({"Ann", "Bob", "Cy"}, View(1))
        Assert.Empty(View(1))
    End Sub

    <Fact>
    Public Sub HashTableListsAndFindsNameById()
        Assert.Empty(Add(2, "Ann", "7"))
        Assert.Empty(Add(2, "Bob", "8"))
        ' The student stored under ID 9 appears in the hash table view and in the item lookup
        ' below, so student storage and the hash table share entries.
        Assert.Empty(Store("9", "Cy", "3.0"))
        ' Names are sorted before comparing because the hash table does not promise a listing
        ' order.
        Assert.Equal({"Ann", "Bob", "Cy"}, View(2).OrderBy(Function(name) name))
        form.IDTextBox.Text = "7"
        Assert.Empty(Click(form.getItemButton))
        Assert.Equal({"Ann"}, form.outputListBox.Items.Cast(Of Object)())
        form.IDTextBox.Text = "9"
        Assert.Empty(Click(form.getItemButton))
        Assert.Equal("Cy", form.outputListBox.Items(0).ToString())
    End Sub

    <Fact>
    Public Sub SortedListViewsInNameOrder()
        For Each name In {"Zelda", "Roberta", "Adam", "Robb"}
            Assert.Empty(Add(3, name))
        Next
        ' Robb comes before Roberta because the fourth letters compare b before e.
        Assert.Equal({"Adam", "Robb", "Roberta", "Zelda"}, View(3))
    End Sub

    <Fact>
    Public Sub StoredStudentIsDisplayedById()
        Assert.Empty(Store("42", "Ann", "3.5"))
        Assert.Empty(Store("43", "Bob", "2.25"))
        Assert.Empty(Display("42"))
        Assert.Equal("42 Ann 3.5", form.studentLabel.Text)
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheOtherForms()
        Assert.Equal({"itemsCollectionForm: "}, Click(form.itemsCollectionButton))
        Assert.Equal({"genericsPlayForm: "}, Click(form.genericsPlayButton))
    End Sub

    <Fact>
    Public Sub NoCollectionChosenIsRefused()
        ' Index -1 clears the selection, and the refusal's caption is empty, giving the leading
        ' colon.
        Assert.Equal({": You must select a collection type."}, Add(-1, "Ann"))
        form.collectionListBox.SelectedIndex = -1
        Assert.Equal({": You must select a collection type."}, Click(form.viewCollectionButton))
        ' After the refusals the stack is still empty, so neither refused click stored anything.
        Assert.Empty(View(0))
    End Sub

    <Fact>
    Public Sub UsedIdIsRefusedByHashTableAndStudentStorage()
        Assert.Empty(Add(2, "Ann", "7"))
        Assert.Single(Add(2, "Bob", "7"))
        ' Storing a student under ID 7, which the hash table already holds, is refused too.
        Assert.Single(Store("7", "Cy", "3.0"))
        Assert.Equal({"Ann"}, View(2))
    End Sub

    <Fact>
    Public Sub SortedListRefusesOnlyARepeatedName()
        Assert.Empty(Add(3, "Al"))
        Assert.Empty(Add(3, "Robert"))
        Assert.Empty(Add(3, "Roberta"))
        ' Only the exact repeat is refused, while Roberta, which only shares a prefix with Robert,
        ' was accepted.
        Assert.Single(Add(3, "Robert"))
        Assert.Equal({"Al", "Robert", "Roberta"}, View(3))
    End Sub

    <Fact>
    Public Sub GpaThatIsNotANumberIsRefused()
        Assert.Single(Store("42", "Ann", "good"))
        ' The refused store left nothing under 42, so displaying it shows one dialog.
        Assert.Single(Display("42"))
    End Sub

    <Fact>
    Public Sub UnknownIdIsReported()
        form.IDTextBox.Text = "99"
        Assert.Single(Click(form.getItemButton))
        Assert.Empty(form.outputListBox.Items)
        Assert.Single(Display("99"))
        Assert.Equal("", form.studentLabel.Text)
    End Sub

End Class
