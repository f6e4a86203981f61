Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GroupBox.frmClassSelection
        End Sub
    End Class
End Namespace
