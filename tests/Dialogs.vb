<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Clicks a button as a user would and closes each form the click opens (a message box or a
''' dialog), which would otherwise block the test. Returns "caption: message" for each of them.
''' </summary>
Module Dialogs

    Function Click(ByVal button As Button) As List(Of String)
        Dim shown As New List(Of String)
        Dim opened As New List(Of Form)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not before.Contains(openForm) AndAlso Not opened.Contains(openForm) Then
                        opened.Add(openForm)
                        ' Mono draws a message box's text itself and keeps it in this field.
                        Dim message = openForm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        shown.Add(openForm.Text & ": " & If(message Is Nothing, "", message.GetValue(openForm)))
                        openForm.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            button.PerformClick()
        Finally
            closer.Dispose()
        End Try
        For Each openForm In opened
            openForm.Dispose()
        Next
        Return shown
    End Function

End Module
