' Stand-in for the Guna.UI2.WinForms message dialog, which no registry here serves: a plain modal
' message box with the chosen buttons and icon, answering the button pressed.
Imports System.ComponentModel

Public Enum MessageDialogButtons
    OK = MessageBoxButtons.OK
    OKCancel = MessageBoxButtons.OKCancel
    AbortRetryIgnore = MessageBoxButtons.AbortRetryIgnore
    YesNoCancel = MessageBoxButtons.YesNoCancel
    YesNo = MessageBoxButtons.YesNo
    RetryCancel = MessageBoxButtons.RetryCancel
End Enum

Public Enum MessageDialogIcon
    None = MessageBoxIcon.None
    Information = MessageBoxIcon.Information
    Question = MessageBoxIcon.Question
    Warning = MessageBoxIcon.Warning
    [Error] = MessageBoxIcon.Error
End Enum

Public Enum MessageDialogStyle
    [Default]
    Light
    Dark
End Enum

Public Class Guna2MessageDialog
    Inherits Component
    Public Property Buttons As MessageDialogButtons
    Public Property Caption As String
    Public Property Icon As MessageDialogIcon
    Public Property Parent As Form
    Public Property Style As MessageDialogStyle
    Public Property Text As String

    Public Function Show(text As String, Optional caption As String = Nothing) As DialogResult
        Return MessageBox.Show(Parent, text, If(caption, Me.Caption), CType(Buttons, MessageBoxButtons),
                               CType(Icon, MessageBoxIcon))
    End Function
End Class
