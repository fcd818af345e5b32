Namespace App.Counters
    ''' A set of counters.
    Public Class CounterSet
    End Class
End Namespace
