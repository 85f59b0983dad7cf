' Switches the MeinInk canvas to stroke erasing and keeps its custom cursor in step with the
' active editing mode.
Imports System.Windows
Imports System.Windows.Controls

Partial Public Class Ink
  Inherits System.Windows.Controls.UserControl

  Public Sub EnableEraser()
    Me.MeinInk.EditingMode = InkCanvasEditingMode.EraseByStroke
  End Sub

  Private Sub MeinInk_ActiveEditingModeChanged(sender As Object, e As RoutedEventArgs) Handles MeinInk.ActiveEditingModeChanged
    ' The cursor follows the mode actually in effect, not the EditingMode setting.
    If Me.MeinInk.ActiveEditingMode = InkCanvasEditingMode.EraseByStroke Then
      Me.MeinInk.UseCustomCursor = False
    Else
      Me.MeinInk.UseCustomCursor = True
    End If
  End Sub
End Class
