' Stand-in for the Sunny.UI control library, which no reachable registry serves: each control
' is the plain Windows Forms control it extends, so the program's forms build and run.
Imports System.Windows.Forms

Namespace Sunny.UI

    Public Class UIForm
        Inherits Form
    End Class

    Public Class UILabel
        Inherits Label
    End Class

    Public Class UITextBox
        Inherits TextBox
    End Class

    Public Class UIButton
        Inherits Button
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
    End Class

End Namespace
