Namespace TranslationProjects
''' <summary>
''' The translation project's window, opened once the project files are chosen.
''' </summary>
Friend Class ProjectForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Name = "ProjectForm"
        Me.Text = "Übersetzungsprojekt"
    End Sub
End Class
End Namespace
