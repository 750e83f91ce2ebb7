' Makes Form1 a Sunny.UI UIForm and declares the Windows ShellExecute call for opening or running
' files.
Imports Sunny.UI

Partial Public Class Form1

    Inherits UIForm
    Private retryCount As String
    ''' <summary>
    ''' Ansi binds this to ShellExecuteA, so every string argument is passed as ANSI text.
    ''' </summary>
    Private Declare Ansi Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Long

End Class
