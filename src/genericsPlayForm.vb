''' <summary>
''' The form runs two separate demonstrations. The swap button parses both text boxes as the type
''' picked in typeListBox, exchanges them with GenericSwap and writes them back, showing any parse
''' error in a message box. The state buttons add text to a genericCollection of strings, copy it
''' into stateListBox on request, and remove the listed entries again. statesCounterInteger counts
''' the stored states and must change with every add and remove.
''' </summary>
Public Class genericsPlayForm

    ''' <summary>
    ''' Holds each added state in the order it was added; viewing reads it by index, while clearing
    ''' removes by value.
    ''' </summary>
    Dim states = New genericCollection(Of String)
    ''' <summary>
    ''' Mirrors the number of entries in states; viewStatesButton_Click uses it as its loop bound,
    ''' so it must change whenever states does.
    ''' </summary>
    Dim statesCounterInteger As Integer

    Private Sub swapButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles swapButton.Click

        ' SelectedIndex is -1 when no type is chosen, so nothing is parsed or swapped.
        If Not typeListBox.SelectedIndex = -1 Then
            Try
                Select Case typeListBox.SelectedIndex
                    Case 0
                        'Here we are using the integer form because the generic
                        'type has been recognized as an integer.
                        Dim item1Integer As Integer
                        Dim item2Integer As Integer
                        Dim integerGS = New GenericSwap(Of Integer)
                        ' Integer.Parse throws FormatException on empty or non-numeric text, which is
                        ' reported below before either box is changed.
                        item1Integer = Integer.Parse(item1TextBox.Text)
                        item2Integer = Integer.Parse(item2TextBox.Text)

                        ' ByRef arguments let Swap exchange the locals directly, so "5" and "9"
                        ' come back as "9" and "5".
                        integerGS.Swap(item1Integer, item2Integer)

                        item1TextBox.Text = item1Integer.ToString
                        item2TextBox.Text = item2Integer.ToString

                    Case 1
                        'Here we are using the string form because the generic
                        'type has been recognized as a string.

                        Dim item1String As String
                        Dim item2String As String
                        Dim stringGS = New GenericSwap(Of String)
                        ' Text is copied unchanged, so empty or non-numeric text swaps without
                        ' error.
                        item1String = item1TextBox.Text
                        item2String = item2TextBox.Text

                        stringGS.Swap(item1String, item2String)

                        item1TextBox.Text = item1String
                        item2TextBox.Text = item2String

                    Case 2
                        'Here we are using the DateTime form because the generic
                        'type has been recognized as a DateTime object.

                        Dim item1DateTime As Date
                        Dim item2DateTime As Date
                        Dim DateTimeGS = New GenericSwap(Of Date)
                        ' Date.Parse reads the text with the current culture and throws on unparsable
                        ' text, which is reported below.
                        item1DateTime = Date.Parse(item1TextBox.Text)
                        item2DateTime = Date.Parse(item2TextBox.Text)

                        DateTimeGS.Swap(item1DateTime, item2DateTime)

                        ' Only the short date is written back, so any time of day typed in is
                        ' dropped after the swap.
                        item1TextBox.Text = item1DateTime.ToShortDateString
                        item2TextBox.Text = item2DateTime.ToShortDateString

                End Select
            Catch ex As Exception
                ' The boxes keep their old text here, because writing back happens only after both
                ' parses succeed.
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Warning)
            End Try
        Else
            MessageBox.Show("You must select the type of variable you " & _
                            "will be swapping.", "Select Type", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub addStateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addStateButton.Click
        Dim stateString As String
        With stateTextBox

            ' Only an exactly empty box is refused; spaces alone still count as a state.
            If .Text <> "" Then

                stateString = stateTextBox.Text

                states.add(stateString)

                statesCounterInteger += 1

                .Clear()
                .Focus()
            Else
                MessageBox.Show("Nothing to add.", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Warning)
                .Focus()
            End If
        End With

    End Sub

    Private Sub viewStatesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewStatesButton.Click

        If statesCounterInteger <> 0 Then

            ' Cleared first so that repeated views rebuild the list instead of appending to it.
            stateListBox.Items.Clear()

            Dim displayStatesCounterInteger As Integer
            Dim statesDisplayString As String

            ' Reads entries 0 through count-1 with the typed indexer, in the order they were
            ' added.
            For displayStatesCounterInteger = 0 To statesCounterInteger - 1
                statesDisplayString = states.item(displayStatesCounterInteger)
                stateListBox.Items.Add(statesDisplayString)
            Next
        Else
            MessageBox.Show("Nothing to see--EMPTY!", "Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub clearListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearListButton.Click
        If stateListBox.Items.Count <> 0 Then
            Dim removeStates As Integer

            ' Each row is selected in turn so SelectedItem yields its text, and remove drops the
            ' first equal string from states, so among duplicates the earliest copy goes first.
            For removeStates = 0 To stateListBox.Items.Count - 1
                stateListBox.SelectedIndex = removeStates
                states.remove(stateListBox.SelectedItem)
                ' One decrement per removed row keeps the counter matching states.
                statesCounterInteger -= 1
            Next
            ' Only rows shown in the list are removed from states; states added since the last
            ' view stay stored and counted.
            stateListBox.Items.Clear()
        Else
            MessageBox.Show("List is empty", "Empty", MessageBoxButtons.OK, _
                            MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub genericsPlayForm_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
