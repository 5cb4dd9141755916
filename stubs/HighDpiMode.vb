' Stand-in for a type that net48's and Mono's Windows Forms lack.
Namespace Global.System.Windows.Forms
    Public Enum HighDpiMode
        SystemAware
    End Enum
End Namespace
