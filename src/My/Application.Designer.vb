Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ch10_Collections_for_pleasure_and_pain.collectionsForm
        End Sub

    End Class
End Namespace
