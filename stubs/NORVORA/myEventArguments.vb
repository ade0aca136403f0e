' Stand-in for the maker's NORVORA library: the arguments of its events.
Namespace myEventArguments
    Public Class ValueChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace
