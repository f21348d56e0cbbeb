Namespace My

    'The application framework starts the program with frmScore as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Tennis.frmScore
        End Sub

    End Class

End Namespace
