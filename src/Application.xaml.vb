' Declares the WPF application class; it adds no code-behind members of its own.
Imports System.Windows

Class Application

End Class
