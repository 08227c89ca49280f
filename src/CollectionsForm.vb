''' <summary>
''' A Windows form that stores typed names in one of four non-generic collections, picked by index
''' in collectionListBox (0 stack, 1 queue, 2 hash table, 3 sorted list), and lists a chosen
''' collection in outputListBox. The four collections are created in the Load handler and shared by
''' every handler, so none of them exist before Load runs. The hash table takes both plain names and
''' StudentClass records under the same kind of key: the ID text's hash code as a string. The lookup
''' buttons find an entry by computing that key again from IDTextBox. Each routine catches its own
''' exceptions and shows the message instead of failing.
''' </summary>
Public Class collectionsForm

    ''' <summary>
    ''' Holds whichever student was last stored or displayed; both student buttons overwrite it.
    ''' </summary>
    Private MyStudent As StudentClass

    Dim myStack As Stack
    Dim myQueue As Queue
    Dim myHashTable As Hashtable
    Dim mySortedList As SortedList

    Sub stackCollection(ByVal nameString As String)

        Try

            myStack.Push(nameString)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub queueCollection(ByVal namestring As String)

        Try

            myQueue.Enqueue(namestring)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub hashTableCollection(ByVal IDString As String, ByVal nameString As String)

        Try

            ' Equal ID text always gives the same key, which lets the lookup handlers find the
            ' entry again. Adding a second entry with the same ID makes Add throw, and the first
            ' entry is kept.
            Dim hashCodeString As String = IDString.GetHashCode.ToString()

            myHashTable.Add(hashCodeString, nameString)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub sortedListCollection(ByVal NameString As String)

        Try

            ' The name is its own key, so only a repeated name makes Add fail.
            mySortedList.Add(NameString, NameString)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub emptyStack()

        Try

            Dim tempString As String

            ' Popping until empty lists the newest name first and leaves the stack empty. For
            ' example, pushing A, B, C shows C, B, A, and viewing it again shows nothing.
            While myStack.Count <> 0

                tempString = myStack.Pop()

                outputListBox.Items.Add(tempString)

            End While

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub emptyQueue()

        Try

            Dim tempString As String

            ' Dequeuing keeps insertion order (A, B, C shows A, B, C) and also leaves the queue
            ' empty afterward.
            While myQueue.Count <> 0

                tempString = myQueue.Dequeue()

                outputListBox.Items.Add(tempString)

            End While

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub emptyHashTable()

        Try

            Dim tempValue As Object

            ' This only reads the values and leaves the table intact. Student records stored here
            ' are listed by their ToString, the name.
            For Each tempValue In myHashTable.Values

                outputListBox.Items.Add(tempValue)

            Next

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Sub emptySortedList()

        Try

            Dim tempString As String

            ' Values come back ordered by key, which here is the name itself under the default
            ' comparer. Unlike the stack and queue views, this leaves the list's contents in
            ' place.
            For Each tempString In mySortedList.Values

                outputListBox.Items.Add(tempString)

            Next

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub viewCollectionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewCollectionButton.Click

        Try

            outputListBox.Items.Clear()

            If collectionListBox.SelectedIndex <> -1 Then ' Verify a selection in collectionListBox

                Select Case collectionListBox.SelectedIndex

                    Case 0 ' Stack
                        emptyStack()

                    Case 1 ' Queue
                        emptyQueue()

                    Case 2 ' Hash Table
                        emptyHashTable()

                    Case 3 ' Sorted List
                        emptySortedList()

                End Select

            Else

                MessageBox.Show("You must select a collection type.")

            End If

            ' Clearing the selection means every view or add needs a fresh choice of collection.
            collectionListBox.SelectedIndex = -1

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub collectionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            myStack = New Stack

            myQueue = New Queue

            myHashTable = New Hashtable

            mySortedList = New SortedList

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addButton.Click

        Dim tempCollectionType As Short

        Dim tempNameString As String

        Dim tempIDString As String

        If collectionListBox.SelectedIndex <> -1 Then ' Verify a selection in collectionListBox

            tempCollectionType = collectionListBox.SelectedIndex

            Try

                Select Case tempCollectionType

                    Case 0 ' Stack
                        tempNameString = nameTextBox.Text
                        stackCollection(tempNameString)

                    Case 1 ' Queue
                        tempNameString = nameTextBox.Text
                        queueCollection(tempNameString)

                    Case 2 ' Hash Table
                        tempNameString = nameTextBox.Text
                        tempIDString = IDTextBox.Text
                        hashTableCollection(tempIDString, tempNameString)

                    Case 3 ' Sorted List
                        tempNameString = nameTextBox.Text
                        sortedListCollection(tempNameString)

                End Select

            Catch ex As Exception

                MessageBox.Show(ex.Message)

            End Try

        Else

            MessageBox.Show("You must select a collection type.")

        End If

        ' This reset runs whether or not the add succeeded, so the inputs are lost even after a
        ' failed add.
        collectionListBox.SelectedIndex = -1

        IDTextBox.Clear()

        nameTextBox.Clear()

    End Sub

    Private Sub getItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getItemButton.Click

        Try

            outputListBox.Items.Clear()

            Dim tempIDString As String = IDTextBox.Text

            ' Uses the same key derivation as hashTableCollection. An unknown ID makes the indexer
            ' return Nothing, and adding Nothing to the list box throws, which surfaces as a
            ' message.
            tempIDString = tempIDString.GetHashCode.ToString

            Dim tempNameObject As Object = myHashTable(tempIDString)

            outputListBox.Items.Add(tempNameObject)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub storeStudentButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles storeStudentButton.Click

        Dim tempIDString As String

        Try

            ' A GPA that Decimal.Parse cannot read is caught by the outer Try, so nothing is
            ' stored. The inner Try catches a duplicate key.
            MyStudent = New StudentClass(IDTextBox.Text, nameTextBox.Text, Decimal.Parse(GPATextBox.Text))

            Try

                ' Students and plain names share one key space, so storing a student under an ID
                ' already used for a name fails, and the reverse fails too.
                tempIDString = MyStudent.ID.GetHashCode.ToString

                myHashTable.Add(tempIDString, MyStudent)

            Catch ex As Exception

                MessageBox.Show(ex.Message)

            End Try

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub displayStudentButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayStudentButton.Click

        Dim tempIDString As String

        Try

            outputListBox.Items.Clear()

            tempIDString = IDTextBox.Text

            tempIDString = tempIDString.GetHashCode.ToString()

            ' The entry comes back as Object and is converted to StudentClass. If the entry is a
            ' plain name the conversion throws. If the ID is absent MyStudent becomes Nothing and
            ' the next line throws. Either way the catch shows a message.
            MyStudent = myHashTable(tempIDString)

            studentLabel.Text = MyStudent.ID + " " + MyStudent.Name + " " + MyStudent.GPA.ToString()

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub itemsCollectionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemsCollectionButton.Click

        ' ShowDialog blocks this form until the items form is closed.
        itemsCollectionForm.ShowDialog()

    End Sub

    Private Sub genericsPlayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genericsPlayButton.Click

        genericsPlayForm.ShowDialog()

    End Sub

End Class
