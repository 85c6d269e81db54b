Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Fix_File_Association.Windows7
        End Sub
    End Class
End Namespace
