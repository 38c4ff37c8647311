Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes the next modal message box that the code under test shows, and keeps its caption and
''' text, so that a test can go through a MsgBox without blocking on it.
''' </summary>
Public Class MessageBoxes
    Public Property Caption As String
    Public Property Text As String

    Public Shared Function Answer(action As Action) As MessageBoxes
        Dim shown As New MessageBoxes()
        Dim timer As New Timer() With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.Modal Then
                        timer.Stop()
                        shown.Caption = box.Text
                        ' Mono's message box keeps the prompt in this field.
                        Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        shown.Text = CStr(field?.GetValue(box))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function
End Class
