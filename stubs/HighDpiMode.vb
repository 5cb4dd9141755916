' Stand-in: net48's and Mono's Windows Forms lack HighDpiMode, which My/Application.Designer.vb names.
Namespace Global.System.Windows.Forms
    Public Enum HighDpiMode
        SystemAware
    End Enum
End Namespace
