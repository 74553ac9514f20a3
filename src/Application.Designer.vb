Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Form()
            Me.MainForm.Controls.Add(New PropertyGrid() With {.Dock = DockStyle.Fill, .SelectedObject = My.Settings})
        End Sub
    End Class
End Namespace
