''' <summary>
''' Tests drive a genericsPlayForm: one part swaps the two item text boxes as the type chosen in
''' typeListBox (0 integer, 1 string, 2 date), the other builds a list of states that can be viewed
''' and cleared. Swap asserts that no dialog opened and returns both boxes after the click.
''' </summary>
Public Class GenericsPlayFormTests
    Implements IDisposable

    Private ReadOnly form As New genericsPlayForm

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Swap(ByVal type As Integer, ByVal item1 As String, ByVal item2 As String) As String()
        form.typeListBox.SelectedIndex = type
        form.item1TextBox.Text = item1
        form.item2TextBox.Text = item2
        Assert.Empty(Click(form.swapButton))
        Return {form.item1TextBox.Text, form.item2TextBox.Text}
    End Function

    Private Function AddState(ByVal state As String) As List(Of String)
        form.stateTextBox.Text = state
        Return Click(form.addStateButton)
    End Function

    Private Function States() As Object()
        Return form.stateListBox.Items.Cast(Of Object)().ToArray()
    End Function

    <Fact>
    Public Sub SwapExchangesIntegerStringAndDateItems()
        Assert.Equal({"2", "1"}, Swap(0, "1", "2"))
        Assert.Equal({"pain", "pleasure"}, Swap(1, "pleasure", "pain"))
        ' Dates go through ToShortDateString so the text matches the current culture's format.
        Assert.Equal({New Date(2021, 3, 4).ToShortDateString, New Date(2020, 1, 2).ToShortDateString}, Swap(2, New Date(2020, 1, 2).ToShortDateString, New Date(2021, 3, 4).ToShortDateString))
    End Sub

    <Fact>
    Public Sub StatesAreViewedInOrderAddedAndCleared()
        Assert.Empty(AddState("Ohio"))
        Assert.Empty(AddState("Utah"))
        Assert.Empty(Click(form.viewStatesButton))
        Assert.Equal({"Ohio", "Utah"}, States())
        ' The last view lists only Iowa, so Ohio and Utah are not shown again after the first
        ' view, and clearing the list box leaves Iowa in place.
        Assert.Empty(AddState("Iowa"))
        Assert.Empty(Click(form.clearListButton))
        Assert.Empty(States())
        Assert.Empty(Click(form.viewStatesButton))
        Assert.Equal({"Iowa"}, States())
    End Sub

    <Fact>
    Public Sub SwapWithNoTypeOrUnreadableItemsIsRefused()
        form.item1TextBox.Text = "1"
        form.item2TextBox.Text = "2"
        Assert.Equal({"Select Type: You must select the type of variable you will be swapping."}, Click(form.swapButton))
        ' The refused swap leaves the boxes as they were.
        Assert.Equal("1", form.item1TextBox.Text)
        ' Only the integer and date types can fail to read "one". Any text is a valid string, so
        ' type 1 is left out.
        For Each type In {0, 2}
            form.typeListBox.SelectedIndex = type
            form.item1TextBox.Text = "one"
            Assert.StartsWith("Error: ", Assert.Single(Click(form.swapButton)))
            Assert.Equal({"one", "2"}, {form.item1TextBox.Text, form.item2TextBox.Text})
        Next
    End Sub

    <Fact>
    Public Sub EmptyStateAndEmptyListAreRefused()
        Assert.Equal({"Error: Nothing to add."}, AddState(""))
        Assert.Equal({"Error: Nothing to see--EMPTY!"}, Click(form.viewStatesButton))
        ' Clearing an empty list box is reported too.
        Assert.Equal({"Empty: List is empty"}, Click(form.clearListButton))
    End Sub

End Class
