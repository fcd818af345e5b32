Namespace My

    Partial Friend Class MyApplication

        ' The program's store of named entries (the humans and the like): its database
        Public ReadOnly Property Programmdatenbank As ProgramDatabase
            Get
                Return CurrentDb
            End Get
        End Property

        ' The screen the humans list was opened from, shown again when the list closes
        Public PersonenlisteAufrufer As Form

    End Class

End Namespace
