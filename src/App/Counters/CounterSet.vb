Namespace App.Counters
    ''' A set of counters.
    Friend Class CounterSet
    End Class
End Namespace
