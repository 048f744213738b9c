Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TablesTestNet.Tables
        End Sub
    End Class
End Namespace
