' Declares handler signatures for cell-formatting events: one takes plain cell arguments, the
' other image-cell arguments.
Option Strict On
Option Explicit On 

Imports System.Windows.Forms

Namespace CustomControl.DataGridFormat
	Public Delegate Sub FormatCellEventHandler(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
	Public Delegate Sub FormatCellImageEventHandler(ByVal sender As Object, ByVal e As DataGridFormatImageCellEventArgs)
End Namespace
